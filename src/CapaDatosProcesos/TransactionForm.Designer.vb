<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TransactionForm
    Inherits Syncfusion.Windows.Forms.MetroForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents TitleLabel As Label
    Friend WithEvents LabelFormatter As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AmountLabel As Label
    Friend WithEvents ContentPanel As Panel
    Public WithEvents MessageLabel As Label
    Friend WithEvents LogoPictureBox As PictureBox
End Class
