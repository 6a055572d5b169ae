Partial Class ScaleSettingsForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents ScaleBindingSource As BindingSource
    Friend WithEvents ScaleConfigData As CapaDatos.DsConfigBalanzas
    Friend WithEvents SaveButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ScaleGroup As GroupBox
    Friend WithEvents PortLabel As Label
    Friend WithEvents ScaleTypeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BaudLabel As Label
    Friend WithEvents ActivationGroup As GroupBox
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PathLabel As CapaUtil.TellaNoLabelAsociado
    Protected WithEvents FolderDialog As FolderBrowserDialog
    Friend WithEvents AddButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents SerialLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchTerminalButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeviceLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchDeviceButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ActivationLabel As Label
    Friend WithEvents ActivationEndLabel As Label
    Friend WithEvents ActivationStartLabel As Label
    Friend WithEvents AmountEndLabel As Label
    Friend WithEvents AmountStartLabel As Label
    Friend WithEvents UnitsEndLabel As Label
    Friend WithEvents UnitsStartLabel As Label
    Friend WithEvents ArticlesEndLabel As Label
    Friend WithEvents ArticlesStartLabel As Label
    Friend WithEvents ItemGroup As GroupBox
    Friend WithEvents CodeGroup As GroupBox
End Class
