' Partial declaration of a settings form derived from zFormBase that holds its designer-created
' controls: check, numeric and color editors, two grids with binding sources, group boxes and four
' option sets. The fields are declared WithEvents so that handlers can attach to them through
' Handles clauses. Dispose releases the designer container before the base form cleans up.
Imports ClienteWCFMonitores.MonitoresService
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports CapaDatosCocina
Imports CapaUtil
Imports CapaRecursos
Imports System.ComponentModel
Imports ClienteRESTCocina
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormConfiguracionMonitor
    Inherits zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves any Handles-clause
    ''' handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents ComandasMesas_MonitorEntregas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ComandasBarra_MonitorEntregas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents IdPantallaTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents MonitoresEstadoGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MonitoresEstadoTellaNoGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ConexionesEstadoLineaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MonitoresConsultaGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MonitoresConsultaTellaNoGrid As CapaUtil.TellaNoGrid
    Friend WithEvents MonitoresConsultaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox8 As GroupBox
    ''' <summary>
    ''' Each UltraOptionSet presents several items, and the user picks one of them.
    ''' </summary>
    Friend WithEvents AutoScrollUltraOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents LineasVaciasEnResumenCheckBox As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents FondoComandaLabel As Label
    Friend WithEvents FondoComandaTellaNoEditorColor As CapaUtil.TellaNoEditorColor
    Friend WithEvents ResumenColorTellaNoEditorColor As CapaUtil.TellaNoEditorColor
    Friend WithEvents RedondearCheckBox As CheckBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents AutoscrollComandaRemota As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents ReestablecerLineaUltraOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBoxTipoLineaVisual As GroupBox
    Friend WithEvents TipoLineaVisualOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBoxNivelesMostrados As GroupBox
    Friend WithEvents NivelesMostradosUltraOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet

#Region "Variables"
#End Region

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' The container is touched only on an explicit Dispose (disposing True). It can also
            ' be Nothing when no component was added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs on every path, so the form's own resources are released in all cases.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
