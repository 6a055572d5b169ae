Partial Class ClientDataForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents MainTab As CapaUtil.TellaNoPestanya
    Friend WithEvents ClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientData As CapaDatos.DsClientes
    Friend WithEvents AliasEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodeMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents ReferencesTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ReferenceFormatLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReferenceAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReferenceCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceNoteLabel As System.Windows.Forms.Label
    Private WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ContactTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Private WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents PrepaidCardLabel As System.Windows.Forms.Label
    Friend WithEvents PrepaidCardAddButton As System.Windows.Forms.Button
    Friend WithEvents PrepaidCardRemoveButton As System.Windows.Forms.Button
    Friend WithEvents PrepaidCardLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AdvertisingLabel As System.Windows.Forms.Label
    Friend WithEvents AdvertisingLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AdvertisingMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents AdvertisingSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents LinkedCaptionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LinkedMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents LinkedSearchButton As CapaUtil.TellaNoBotonBuscador
    Private WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ProfileCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfileNumericEditor As CapaUtil.TellaNoEditorNumerico
End Class
