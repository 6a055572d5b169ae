<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SecondaryScreenForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents VideoPlayer As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents MarqueeBanner As CapaUtil.Marquesina
    Friend WithEvents LogoImage As System.Windows.Forms.PictureBox
    Friend WithEvents GridLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ScreenDisplay As Perifericos.DisplayPantalla
End Class
