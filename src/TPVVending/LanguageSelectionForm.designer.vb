<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LanguageSelectionForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LanguagePanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.LanguageButton0 = New CapaUtil.BotonImagenYSubtitulo()
        Me.LanguageButton1 = New CapaUtil.BotonImagenYSubtitulo()
        Me.LanguageButton2 = New CapaUtil.BotonImagenYSubtitulo()
        Me.LanguageButton3 = New CapaUtil.BotonImagenYSubtitulo()
        Me.LanguageButton4 = New CapaUtil.BotonImagenYSubtitulo()
        Me.LanguageButton5 = New CapaUtil.BotonImagenYSubtitulo()
        Me.LanguageButton6 = New CapaUtil.BotonImagenYSubtitulo()
        Me.LanguageButton7 = New CapaUtil.BotonImagenYSubtitulo()
        Me.LanguageButton8 = New CapaUtil.BotonImagenYSubtitulo()
        Me.LanguageButton9 = New CapaUtil.BotonImagenYSubtitulo()
        Me.LanguageButton10 = New CapaUtil.BotonImagenYSubtitulo()
        Me.LanguageButton11 = New CapaUtil.BotonImagenYSubtitulo()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ExitButton = New CapaUtil.BotonImagenYSubtitulo()
        Me.LanguagePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'LanguagePanel
        '
        Me.LanguagePanel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LanguagePanel.BackColor = System.Drawing.Color.Transparent
        Me.LanguagePanel.Controls.Add(Me.LanguageButton0)
        Me.LanguagePanel.Controls.Add(Me.LanguageButton1)
        Me.LanguagePanel.Controls.Add(Me.LanguageButton2)
        Me.LanguagePanel.Controls.Add(Me.LanguageButton3)
        Me.LanguagePanel.Controls.Add(Me.LanguageButton4)
        Me.LanguagePanel.Controls.Add(Me.LanguageButton5)
        Me.LanguagePanel.Controls.Add(Me.LanguageButton6)
        Me.LanguagePanel.Controls.Add(Me.LanguageButton7)
        Me.LanguagePanel.Controls.Add(Me.LanguageButton8)
        Me.LanguagePanel.Controls.Add(Me.LanguageButton9)
        Me.LanguagePanel.Controls.Add(Me.LanguageButton10)
        Me.LanguagePanel.Controls.Add(Me.LanguageButton11)
        Me.LanguagePanel.Location = New System.Drawing.Point(0, 0)
        Me.LanguagePanel.Name = "FlowLayoutPanelIdiomas"
        Me.LanguagePanel.Size = New System.Drawing.Size(1081, 565)
        Me.LanguagePanel.TabIndex = 84
        '
        'LanguageButton0
        '
        Me.LanguageButton0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LanguageButton0.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageButton0.Imagen = Nothing
        Me.LanguageButton0.Location = New System.Drawing.Point(11, 10)
        Me.LanguageButton0.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.LanguageButton0.Name = "Boton0"
        Me.LanguageButton0.Size = New System.Drawing.Size(242, 160)
        Me.LanguageButton0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.LanguageButton0.TabIndex = 0
        Me.LanguageButton0.Text = "BotonImagenYSubtitulo1"
        Me.LanguageButton0.Visible = False
        '
        'LanguageButton1
        '
        Me.LanguageButton1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LanguageButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageButton1.Imagen = Nothing
        Me.LanguageButton1.Location = New System.Drawing.Point(275, 10)
        Me.LanguageButton1.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.LanguageButton1.Name = "Boton1"
        Me.LanguageButton1.Size = New System.Drawing.Size(242, 160)
        Me.LanguageButton1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.LanguageButton1.TabIndex = 1
        Me.LanguageButton1.Text = "BotonImagenYSubtitulo2"
        Me.LanguageButton1.Visible = False
        '
        'LanguageButton2
        '
        Me.LanguageButton2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LanguageButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageButton2.Imagen = Nothing
        Me.LanguageButton2.Location = New System.Drawing.Point(539, 10)
        Me.LanguageButton2.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.LanguageButton2.Name = "Boton2"
        Me.LanguageButton2.Size = New System.Drawing.Size(242, 160)
        Me.LanguageButton2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.LanguageButton2.TabIndex = 2
        Me.LanguageButton2.Text = "BotonImagenYSubtitulo3"
        Me.LanguageButton2.Visible = False
        '
        'LanguageButton3
        '
        Me.LanguageButton3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LanguageButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageButton3.Imagen = Nothing
        Me.LanguageButton3.Location = New System.Drawing.Point(803, 10)
        Me.LanguageButton3.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.LanguageButton3.Name = "Boton3"
        Me.LanguageButton3.Size = New System.Drawing.Size(242, 160)
        Me.LanguageButton3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.LanguageButton3.TabIndex = 3
        Me.LanguageButton3.Text = "BotonImagenYSubtitulo4"
        Me.LanguageButton3.Visible = False
        '
        'LanguageButton4
        '
        Me.LanguageButton4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LanguageButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageButton4.Imagen = Nothing
        Me.LanguageButton4.Location = New System.Drawing.Point(11, 190)
        Me.LanguageButton4.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.LanguageButton4.Name = "Boton4"
        Me.LanguageButton4.Size = New System.Drawing.Size(242, 160)
        Me.LanguageButton4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.LanguageButton4.TabIndex = 4
        Me.LanguageButton4.Text = "BotonImagenYSubtitulo5"
        Me.LanguageButton4.Visible = False
        '
        'LanguageButton5
        '
        Me.LanguageButton5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LanguageButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageButton5.Imagen = Nothing
        Me.LanguageButton5.Location = New System.Drawing.Point(275, 190)
        Me.LanguageButton5.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.LanguageButton5.Name = "Boton5"
        Me.LanguageButton5.Size = New System.Drawing.Size(242, 160)
        Me.LanguageButton5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.LanguageButton5.TabIndex = 5
        Me.LanguageButton5.Text = "BotonImagenYSubtitulo6"
        Me.LanguageButton5.Visible = False
        '
        'LanguageButton6
        '
        Me.LanguageButton6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LanguageButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageButton6.Imagen = Nothing
        Me.LanguageButton6.Location = New System.Drawing.Point(539, 190)
        Me.LanguageButton6.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.LanguageButton6.Name = "Boton6"
        Me.LanguageButton6.Size = New System.Drawing.Size(242, 160)
        Me.LanguageButton6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.LanguageButton6.TabIndex = 6
        Me.LanguageButton6.Text = "BotonImagenYSubtitulo7"
        Me.LanguageButton6.Visible = False
        '
        'LanguageButton7
        '
        Me.LanguageButton7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LanguageButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageButton7.Imagen = Nothing
        Me.LanguageButton7.Location = New System.Drawing.Point(803, 190)
        Me.LanguageButton7.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.LanguageButton7.Name = "Boton7"
        Me.LanguageButton7.Size = New System.Drawing.Size(242, 160)
        Me.LanguageButton7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.LanguageButton7.TabIndex = 7
        Me.LanguageButton7.Text = "BotonImagenYSubtitulo8"
        Me.LanguageButton7.Visible = False
        '
        'LanguageButton8
        '
        Me.LanguageButton8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LanguageButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageButton8.Imagen = Nothing
        Me.LanguageButton8.Location = New System.Drawing.Point(11, 370)
        Me.LanguageButton8.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.LanguageButton8.Name = "Boton8"
        Me.LanguageButton8.Size = New System.Drawing.Size(242, 160)
        Me.LanguageButton8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.LanguageButton8.TabIndex = 8
        Me.LanguageButton8.Text = "BotonImagenYSubtitulo9"
        Me.LanguageButton8.Visible = False
        '
        'LanguageButton9
        '
        Me.LanguageButton9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LanguageButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageButton9.Imagen = Nothing
        Me.LanguageButton9.Location = New System.Drawing.Point(275, 370)
        Me.LanguageButton9.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.LanguageButton9.Name = "Boton9"
        Me.LanguageButton9.Size = New System.Drawing.Size(242, 160)
        Me.LanguageButton9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.LanguageButton9.TabIndex = 9
        Me.LanguageButton9.Text = "BotonImagenYSubtitulo9"
        Me.LanguageButton9.Visible = False
        '
        'LanguageButton10
        '
        Me.LanguageButton10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LanguageButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageButton10.Imagen = Nothing
        Me.LanguageButton10.Location = New System.Drawing.Point(539, 370)
        Me.LanguageButton10.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.LanguageButton10.Name = "Boton10"
        Me.LanguageButton10.Size = New System.Drawing.Size(242, 160)
        Me.LanguageButton10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.LanguageButton10.TabIndex = 10
        Me.LanguageButton10.Text = "BotonImagenYSubtitulo9"
        Me.LanguageButton10.Visible = False
        '
        'LanguageButton11
        '
        Me.LanguageButton11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LanguageButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguageButton11.Imagen = Nothing
        Me.LanguageButton11.Location = New System.Drawing.Point(803, 370)
        Me.LanguageButton11.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.LanguageButton11.Name = "Boton11"
        Me.LanguageButton11.Size = New System.Drawing.Size(242, 160)
        Me.LanguageButton11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.LanguageButton11.TabIndex = 11
        Me.LanguageButton11.Text = "BotonImagenYSubtitulo9"
        Me.LanguageButton11.Visible = False
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ExitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Imagen = Global.TPVVending.My.Resources.Resources.Image28
        Me.ExitButton.Location = New System.Drawing.Point(957, 583)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.Size = New System.Drawing.Size(96, 96)
        Me.ExitButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ExitButton.TabIndex = 82
        '
        'FormSeleccionIdiomaVending
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1080, 695)
        Me.ControlBox = False
        Me.Controls.Add(Me.LanguagePanel)
        Me.Controls.Add(Me.ExitButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FormSeleccionIdiomaVending"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.LanguagePanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents LanguagePanel As FlowLayoutPanel
    Friend WithEvents LanguageButton0 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents LanguageButton1 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents LanguageButton2 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents LanguageButton3 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents LanguageButton4 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents LanguageButton5 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents LanguageButton6 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents LanguageButton7 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents LanguageButton8 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents LanguageButton9 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents LanguageButton10 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents LanguageButton11 As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents RefreshTimer As Timer
End Class
