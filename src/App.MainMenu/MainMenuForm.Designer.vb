<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenuForm
    Inherits MenuGeneralForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents LogoPictureBox2 As System.Windows.Forms.PictureBox
    Private WithEvents StatusTimer As System.Windows.Forms.Timer
    Private WithEvents PollTimer As System.Windows.Forms.Timer

End Class
