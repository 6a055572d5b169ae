<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActionDialog
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ContentPanel As Panel
    Friend WithEvents TitleLabel As Label
    Friend WithEvents FirstButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SecondButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ThirdButton As CapaUtil.TellaNoBotonSinFoco
End Class
