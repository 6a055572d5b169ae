<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BannerForm
 Inherits CapaUtil.FormBaseVisual

 'Requerido por el Diseñador de Windows Forms
 Private components As System.ComponentModel.IContainer

 Friend WithEvents LayoutPanel As System.Windows.Forms.TableLayoutPanel
 Friend WithEvents PictureBoxFirst As System.Windows.Forms.PictureBox
 Friend WithEvents PictureBoxSecond As System.Windows.Forms.PictureBox
 Friend WithEvents PictureBoxThird As System.Windows.Forms.PictureBox
End Class
