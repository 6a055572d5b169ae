Partial Class PosSettingsForm2
    Inherits CapaUtil.zFormBase

    Friend WithEvents SingleQuantityGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SingleQuantityButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SingleQuantityMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents SingleQuantitySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SingleQuantityLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ShiftCloseGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DisplayTextsLabel As System.Windows.Forms.Label
    Friend WithEvents ReceiptEmissionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PasswordLockLabel As System.Windows.Forms.Label
    Friend WithEvents ReportsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DisplayMessageButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DesignBarLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceHelpLabel As System.Windows.Forms.Label
    Friend WithEvents FastFoodGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ShutdownGroup As System.Windows.Forms.GroupBox
End Class
