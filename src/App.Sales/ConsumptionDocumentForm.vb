' Declares the controls and working state of a form built on FormBaseVisualConPie, as the
' designer-generated half of a partial class. The controls fall into a header panel with four
' action buttons and a detail panel of labels, alongside a typed DsDocumentos dataset. The private
' fields below hold a table adapter, a grid row and the document's figures.
Imports System.Windows.Forms
Imports System.Drawing.Color
Imports System.Math
Imports CapaUtil.FuncionesConfig
Imports CapaUtil.LabelsPerso
Imports CapaUtil.GrillasPerso
Imports CapaUtil.ExcepcionesTicketBai
Imports CapaRecursos
Imports CapaDatos.DatosConexion
Imports CapaDatos_Gestion.GestorComprobantes
Imports FuncionesGlobales.zColeccionesGlobales
Imports FuncionesGlobales.zDeclaraciones
Imports FuncionesGlobales.FuncionesConversionUnidades
Imports FuncionesGlobales.FuncionesImpresion
Imports CapaDatos_Gestion.GestorDocumentos
Imports CapaUtil.zUtilidadesRichTextBox
Imports CapaDatos_Stocks.ControladorStock
Imports CapaUtil
Imports CapaDatos
Imports FuncionesGlobales.FuncionesTickets.CreacionTickets
Imports FuncionesGlobales.GestorPropiedades
Imports FuncionesGlobales
Imports System.ComponentModel
Imports FuncionesGlobales.MgrConexiones

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ConsumptionDocumentForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, any Handles clause binds through them, so assigning a
    ''' new control to a field moves its handlers to the new instance.
    ''' </summary>
    Friend WithEvents headerPanel As System.Windows.Forms.Panel
    Friend WithEvents acceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents cancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents printButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents exportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents totalLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents detailPanel As System.Windows.Forms.Panel
    Friend WithEvents amountLabel As System.Windows.Forms.Label
    Friend WithEvents countLabel As System.Windows.Forms.Label
    Friend WithEvents totalLabel As System.Windows.Forms.Label
    Friend WithEvents descriptionLabel As System.Windows.Forms.Label
    Friend WithEvents valueLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents titleLabel As System.Windows.Forms.Label
    Friend WithEvents subtitleLabel As System.Windows.Forms.Label
    Friend WithEvents pageLabel As System.Windows.Forms.Label
    Friend WithEvents footerLabel As System.Windows.Forms.Label
    Friend WithEvents documentDataSet As CapaDatos.DsDocumentos
    Friend WithEvents nameLabel As System.Windows.Forms.Label
    Friend WithEvents codeLabel As System.Windows.Forms.Label
    Friend WithEvents typeLabel As System.Windows.Forms.Label

#Region "Definiciones."
    Private _documentTableAdapter As CapaUtil.zTableAdapter
    ''' <summary>
    ''' Stays Nothing until a row is assigned, so reading its members before then throws a null
    ''' reference exception.
    ''' </summary>
    Private _currentRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    ''' <summary>
    ''' Decimal keeps exact base-10 values, so sums of these amount fields avoid binary
    ''' floating-point rounding; each one starts at zero.
    ''' </summary>
    Private _totalAmount As Decimal
    ''' <summary>
    ''' Starts at Date's minimum value until assigned.
    ''' </summary>
    Private _documentDate As Date
    Private _taxAmount As Decimal
    Private _netAmount As Decimal
    ''' <summary>
    ''' Starts as Nothing until assigned.
    ''' </summary>
    Private _documentNumber As String
    Private _balanceAmount As Decimal
#End Region

End Class
