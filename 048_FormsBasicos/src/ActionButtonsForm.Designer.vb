Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ActionButtonsForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer
    Friend WithEvents FirstButton As TellaNoBotonClick
    Friend WithEvents SecondButton As TellaNoBotonClick
    Friend WithEvents ThirdButton As TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
