<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TrayForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FocuslessButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TrayIcon As NotifyIcon
    Friend WithEvents LogTextBox As TextBox
End Class
