<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ConfigurationForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TitleLabel As System.Windows.Forms.Label

End Class
