<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewerForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ReportBindingSource As BindingSource
    Friend WithEvents ReportDataSet As CapaDatos.DsControlFiscalCore
    Friend WithEvents ReportBarcodeControl As AbcnetDualLib.AbcnetDual
    Protected Friend WithEvents ReportFooterPanel As Panel
    Friend WithEvents ReportExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents ReportWebBrowser As WebBrowser
End Class
