<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TouchKeypadForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Keypad As CapaUtil.zTecladoTactil
    Friend WithEvents KeypadPanel As System.Windows.Forms.Panel
    Friend WithEvents ConfirmButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
End Class
