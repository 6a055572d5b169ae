Partial Class ClientDataForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents MainToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents PrintButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BankTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SepaActiveCheck As CapaUtil.TellaNoEditorCheck
    Private WithEvents Label13 As Label
    Private WithEvents Label12 As Label
    Friend WithEvents SepaReferenceText As CapaUtil.TellaNoEditorTexto
    Private WithEvents Label14 As Label
    Friend WithEvents SepaEnabledCheck As CapaUtil.TellaNoEditorCheck
    Private WithEvents Label11 As Label
    Friend WithEvents BankCodeText As CapaUtil.TellaNoEditorTexto
    Private WithEvents Label10 As Label
    Private WithEvents Label5 As Label
    Private WithEvents Label15 As Label
    Private WithEvents Label21 As Label
    Private WithEvents Label22 As Label
    Friend WithEvents BankBranchText As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelEmailCaption As System.Windows.Forms.Label
    Friend WithEvents LabelPhoneCaption As System.Windows.Forms.Label
    Friend WithEvents LabelCityCaption As System.Windows.Forms.Label
    Friend WithEvents LabelAddressCaption As System.Windows.Forms.Label
    Friend WithEvents LabelBirthDateCaption As System.Windows.Forms.Label
    Private WithEvents Label25 As Label
    Friend WithEvents RefreshButton As System.Windows.Forms.ToolStripButton
End Class
