Partial Class DocumentPrintForm : Inherits CapaUtil.FormBaseVisualConPie

    Friend WithEvents PanelMain As System.Windows.Forms.Panel
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelSubtitle As System.Windows.Forms.Label
    Friend WithEvents LabelCount As System.Windows.Forms.Label
    Friend WithEvents DocumentData As CapaDatos.DsDocumentos
    Friend WithEvents DocumentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelSummaryOne As System.Windows.Forms.Label
    Friend WithEvents LabelSummaryTwo As System.Windows.Forms.Label
    Friend WithEvents Fecha As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelPeriodStart As System.Windows.Forms.Label
    Friend WithEvents LabelPeriodEnd As System.Windows.Forms.Label
    Friend WithEvents LabelPeriodSeparator As System.Windows.Forms.Label
    Friend WithEvents AmountFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelAmountCaption As System.Windows.Forms.Label
    Friend WithEvents CountFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelCountCaption As System.Windows.Forms.Label
    Friend WithEvents CodCliente As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents PanelFilters As System.Windows.Forms.Panel
    Friend WithEvents PanelActions As System.Windows.Forms.Panel
    Friend WithEvents FilterFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LabelFilterCaption As System.Windows.Forms.Label
    Friend WithEvents TotalFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PanelChart As System.Windows.Forms.Panel
    Friend WithEvents ChartFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PercentFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ButtonSearch As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonExport As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBoxOptions As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonReset As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonApply As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonOpen As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonPrevious As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonHelp As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonStart As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ChartBindingSource As System.Windows.Forms.BindingSource
End Class
