<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ProgressForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StatusLabel As Label
    Friend WithEvents StopButton As Button
    Friend WithEvents LogoPictureBox As PictureBox
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ActionButton As Button
    Friend WithEvents OutputTextBox As TextBox
End Class
