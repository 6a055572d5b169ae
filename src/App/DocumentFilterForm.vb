' Part of the designer-generated form class; it holds the form's controls and its filter values:
' an amount range, a page size, a date range and a document type.
Imports CapaUtil.ModTiposTpv

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DocumentFilterForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in this class bind to these controls' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents ConfirmButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TotalLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents FilterButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AmountLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents CloseButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents ResultLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' Amount bounds start at zero until set.
    ''' </summary>
    Private _minAmount As Decimal
    Private _maxAmount As Decimal
    Private _pageSize As Integer
    ''' <summary>
    ''' Unset dates hold DateTime.MinValue.
    ''' </summary>
    Private _startDate As DateTime
    Private _endDate As DateTime
    ''' <summary>
    ''' TiposDocumento comes from the imported ModTiposTpv module.
    ''' </summary>
    Private _documentType As TiposDocumento
End Class
