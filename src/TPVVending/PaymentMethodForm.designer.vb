<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentMethodForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.Pago1Label = New System.Windows.Forms.Label()
        Me.Pago2Label = New System.Windows.Forms.Label()
        Me.Pago3Label = New System.Windows.Forms.Label()
        Me.Pago3Picture = New System.Windows.Forms.PictureBox()
        Me.Pago1Picture = New System.Windows.Forms.PictureBox()
        Me.Pago2Picture = New System.Windows.Forms.PictureBox()
        Me.Pago4Picture = New System.Windows.Forms.PictureBox()
        Me.Pago4Label = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaUtil.BotonImagenYSubtitulo()
        CType(Me.Pago3Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pago1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pago2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pago4Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "LblTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(1138, 75)
        Me.TitleLabel.TabIndex = 76
        Me.TitleLabel.Text = "Forma de pago"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pago1Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Pago1Label.BackColor = System.Drawing.Color.Transparent
        Me.Pago1Label.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pago1Label.Location = New System.Drawing.Point(79, 343)
        Me.Pago1Label.Name = "LblPago1"
        Me.Pago1Label.Size = New System.Drawing.Size(449, 34)
        Me.Pago1Label.TabIndex = 77
        Me.Pago1Label.Text = "Metálico"
        Me.Pago1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pago1Label.Visible = False
        Me.Pago2Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Pago2Label.BackColor = System.Drawing.Color.Transparent
        Me.Pago2Label.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pago2Label.Location = New System.Drawing.Point(613, 343)
        Me.Pago2Label.Name = "LblPago2"
        Me.Pago2Label.Size = New System.Drawing.Size(449, 34)
        Me.Pago2Label.TabIndex = 78
        Me.Pago2Label.Text = "Tarjeta"
        Me.Pago2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pago2Label.Visible = False
        Me.Pago3Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Pago3Label.BackColor = System.Drawing.Color.Transparent
        Me.Pago3Label.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pago3Label.Location = New System.Drawing.Point(79, 657)
        Me.Pago3Label.Name = "LblPago3"
        Me.Pago3Label.Size = New System.Drawing.Size(449, 34)
        Me.Pago3Label.TabIndex = 83
        Me.Pago3Label.Text = "Pago en Mostrador"
        Me.Pago3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pago3Label.Visible = False
        Me.Pago3Picture.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Pago3Picture.Image = CType(My.Resources.Image22, System.Drawing.Image)
        Me.Pago3Picture.Location = New System.Drawing.Point(70, 414)
        Me.Pago3Picture.Name = "Pago3"
        Me.Pago3Picture.Size = New System.Drawing.Size(466, 240)
        Me.Pago3Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pago3Picture.TabIndex = 82
        Me.Pago3Picture.TabStop = False
        Me.Pago3Picture.Visible = False
        Me.Pago1Picture.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Pago1Picture.BackColor = System.Drawing.Color.Transparent
        Me.Pago1Picture.Image = CType(My.Resources.Image21, System.Drawing.Image)
        Me.Pago1Picture.Location = New System.Drawing.Point(70, 98)
        Me.Pago1Picture.Name = "Pago1"
        Me.Pago1Picture.Size = New System.Drawing.Size(466, 242)
        Me.Pago1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pago1Picture.TabIndex = 0
        Me.Pago1Picture.TabStop = False
        Me.Pago1Picture.Visible = False
        Me.Pago2Picture.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Pago2Picture.Image = CType(My.Resources.Image23, System.Drawing.Image)
        Me.Pago2Picture.Location = New System.Drawing.Point(604, 98)
        Me.Pago2Picture.Name = "Pago2"
        Me.Pago2Picture.Size = New System.Drawing.Size(466, 240)
        Me.Pago2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pago2Picture.TabIndex = 1
        Me.Pago2Picture.TabStop = False
        Me.Pago2Picture.Visible = False
        Me.Pago4Picture.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Pago4Picture.Image = CType(My.Resources.Image23, System.Drawing.Image)
        Me.Pago4Picture.Location = New System.Drawing.Point(604, 414)
        Me.Pago4Picture.Name = "Pago4"
        Me.Pago4Picture.Size = New System.Drawing.Size(466, 240)
        Me.Pago4Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pago4Picture.TabIndex = 85
        Me.Pago4Picture.TabStop = False
        Me.Pago4Picture.Visible = False
        Me.Pago4Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Pago4Label.BackColor = System.Drawing.Color.Transparent
        Me.Pago4Label.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pago4Label.Location = New System.Drawing.Point(613, 657)
        Me.Pago4Label.Name = "LblPago4"
        Me.Pago4Label.Size = New System.Drawing.Size(449, 34)
        Me.Pago4Label.TabIndex = 86
        Me.Pago4Label.Text = "Tarjeta Prepago"
        Me.Pago4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pago4Label.Visible = False
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ExitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExitButton.ForeColorOle = -2147483630
        Me.ExitButton.Imagen = Nothing
        Me.ExitButton.ImagenEscala = 1.0!
        Me.ExitButton.Location = New System.Drawing.Point(946, 701)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.RutaImagen = Nothing
        Me.ExitButton.Size = New System.Drawing.Size(116, 119)
        Me.ExitButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ExitButton.TabIndex = 87
        Me.ExitButton.Text = "Salir"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1138, 870)
        Me.ControlBox = False
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.Pago4Picture)
        Me.Controls.Add(Me.Pago4Label)
        Me.Controls.Add(Me.Pago3Picture)
        Me.Controls.Add(Me.Pago3Label)
        Me.Controls.Add(Me.Pago1Picture)
        Me.Controls.Add(Me.Pago2Picture)
        Me.Controls.Add(Me.Pago2Label)
        Me.Controls.Add(Me.Pago1Label)
        Me.Controls.Add(Me.TitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormFormasDepagoVending"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.Pago3Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pago1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pago2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pago4Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Pago1Picture As System.Windows.Forms.PictureBox
    Friend WithEvents Pago2Picture As System.Windows.Forms.PictureBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents Pago1Label As System.Windows.Forms.Label
    Friend WithEvents Pago2Label As System.Windows.Forms.Label
    Friend WithEvents Pago3Picture As System.Windows.Forms.PictureBox
    Friend WithEvents Pago3Label As System.Windows.Forms.Label
    Friend WithEvents Pago4Picture As System.Windows.Forms.PictureBox
    Friend WithEvents Pago4Label As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.BotonImagenYSubtitulo
End Class
