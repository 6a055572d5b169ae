Partial Class ScaleSettingsForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents ActivationGroup2 As System.Windows.Forms.GroupBox
    Friend WithEvents ActivationLabel2 As System.Windows.Forms.Label
    Friend WithEvents ReceiverTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ReceiverGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AddEntryButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents RemoveEntryButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents EmitterTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents EmitterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ScaleTypeCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents ScaleTypeLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ConnectionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ScaleCountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents UnitOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents DisplayGroup As System.Windows.Forms.GroupBox
    Protected WithEvents FileBrowseDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DibalFileGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DibalPathEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DibalGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EpelsaGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EpelsaLabel As System.Windows.Forms.Label
    Friend WithEvents HomologLabel As System.Windows.Forms.Label
    Friend WithEvents ComSpeedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ComSpeedButton As CapaUtil.TellaNoBotonClick
End Class
