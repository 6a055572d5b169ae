<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScaleProfileForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.ScalePanel = New CapaUtil.zContenedorPLUsBalanza
		Me.LogoPictureBox = New System.Windows.Forms.PictureBox
		Me.SuspendLayout()
		'
		'ScalePanel
		'
		Me.ScalePanel.Location = New System.Drawing.Point(343, 4)
		Me.ScalePanel.MarginBotonesOpciones = 1
		Me.ScalePanel.Name = "ZContenedorPLUsBalanza1"
		Me.ScalePanel.Size = New System.Drawing.Size(279, 547)
		Me.ScalePanel.TabIndex = 3
		Me.ScalePanel.Visible = False
		'
		'LogoPictureBox
		'
		Me.LogoPictureBox.BackgroundImage = Global.My.Resources.Recursos.Imagenes.Imagenes_PNG.FondoGrid32x32GrisAzulado
		Me.LogoPictureBox.Image = Global.My.Resources.Recursos.Imagenes.Imagenes_PNG.balanza
		Me.LogoPictureBox.Location = New System.Drawing.Point(3, 81)
		Me.LogoPictureBox.Name = "PictureBox1"
		Me.LogoPictureBox.Size = New System.Drawing.Size(334, 397)
		Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.LogoPictureBox.TabIndex = 139
		Me.LogoPictureBox.TabStop = False
		'
		'ScaleProfileForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(630, 559)
		Me.ControlBox = False
		Me.Controls.Add(Me.ScalePanel)
		Me.Controls.Add(Me.LogoPictureBox)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.KeyPreview = True
		Me.Name = "FormDetecLecturaBalanza"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
	Friend WithEvents ScalePanel As CapaUtil.zContenedorPLUsBalanza
#End Region
End Class
