<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LoginActivationForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de formularios
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.ConfirmButton = New CapaRecursos.BotonNaranja()
        Me.CancelButton = New CapaRecursos.BotonNaranja()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.KeyboardControl = New CapaUtil.zTecladoTactil()
        Me.PasswordTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.UserTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CodeTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.UpperCodeTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.UserPanel = New System.Windows.Forms.Panel()
        Me.CodePanel = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SerialTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DisableCheck = New CapaUtil.TellaNoEditorCheck()
        Me.OptionPanel = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PasswordTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpperCodeTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UserPanel.SuspendLayout()
        Me.CodePanel.SuspendLayout()
        CType(Me.SerialTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.ConfirmButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 497)
        Me.PanelPie.Size = New System.Drawing.Size(857, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.OptionPanel)
        Me.PanelPpal.Controls.Add(Me.CodePanel)
        Me.PanelPpal.Controls.Add(Me.UserPanel)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(857, 566)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.UserPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CodePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.OptionPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ErrorLabel
        '
        Me.ErrorLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ErrorLabel.BackColor = System.Drawing.Color.Red
        Me.ErrorLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabel.ForeColor = System.Drawing.Color.White
        Me.ErrorLabel.Location = New System.Drawing.Point(23, 9)
        Me.ErrorLabel.Name = "Lx5"
        Me.ErrorLabel.Size = New System.Drawing.Size(812, 43)
        Me.ErrorLabel.TabIndex = 102
        Me.ErrorLabel.Text = "xxx"
        Me.ErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrorLabel.Visible = False
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfirmButton.ConHover = True
        Me.ConfirmButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ConfirmButton.Enabled = False
        Me.ConfirmButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ConfirmButton.Image = Nothing
        Me.ConfirmButton.Location = New System.Drawing.Point(669, 14)
        Me.ConfirmButton.Name = "BotonLx"
        Me.ConfirmButton.Size = New System.Drawing.Size(161, 39)
        Me.ConfirmButton.TabIndex = 101
        Me.ConfirmButton.Tag = "SVIGINIF"
        Me.ConfirmButton.Text = "xxx"
        Me.ConfirmButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(500, 14)
        Me.CancelButton.Name = "BotonCancelar"
        Me.CancelButton.Size = New System.Drawing.Size(161, 39)
        Me.CancelButton.TabIndex = 68
        Me.CancelButton.Text = "xxx"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ErrorLabel)
        Me.Panel1.Controls.Add(Me.KeyboardControl)
        Me.Panel1.Location = New System.Drawing.Point(0, 162)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(857, 323)
        Me.Panel1.TabIndex = 114
        '
        'KeyboardControl
        '
        Me.KeyboardControl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KeyboardControl.BackColor = System.Drawing.SystemColors.Control
        Me.KeyboardControl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyboardControl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardControl.Location = New System.Drawing.Point(21, 58)
        Me.KeyboardControl.Name = "ZTecladoTactil1"
        Me.KeyboardControl.Size = New System.Drawing.Size(815, 250)
        Me.KeyboardControl.TabIndex = 113
        Me.KeyboardControl.zColorFondoTitulo = System.Drawing.Color.White
        Me.KeyboardControl.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.KeyboardControl.zControlTexto = Nothing
        Me.KeyboardControl.zCursores = True
        Me.KeyboardControl.zEntradaTexto = False
        Me.KeyboardControl.zEnviarPulsacionToParentOwner = False
        Me.KeyboardControl.zPosicionFija = True
        Me.KeyboardControl.zTitulo = "Descripción Teclado"
        Me.KeyboardControl.zVisualizarTitulo = False
        '
        'PasswordTextBox
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Me.PasswordTextBox.Appearance = Appearance1
        Me.PasswordTextBox.Location = New System.Drawing.Point(154, 40)
        Me.PasswordTextBox.MaxLength = 80
        Me.PasswordTextBox.Name = "Cx2"
        Me.PasswordTextBox.PasswordChar = "*"c
        Me.PasswordTextBox.Size = New System.Drawing.Size(229, 27)
        Me.PasswordTextBox.TabIndex = 144
        '
        'UserTextBox
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 12.0!
        Me.UserTextBox.Appearance = Appearance2
        Me.UserTextBox.Location = New System.Drawing.Point(154, 7)
        Me.UserTextBox.MaxLength = 80
        Me.UserTextBox.Name = "Cx1"
        Me.UserTextBox.Size = New System.Drawing.Size(230, 27)
        Me.UserTextBox.TabIndex = 143
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 146
        Me.Label2.Text = "xxx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 145
        Me.Label1.Text = "xxx"
        '
        'CodeTextBox
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 12.0!
        Me.CodeTextBox.Appearance = Appearance3
        Me.CodeTextBox.Location = New System.Drawing.Point(185, 7)
        Me.CodeTextBox.MaxLength = 6
        Me.CodeTextBox.Name = "Cx3"
        Me.CodeTextBox.Size = New System.Drawing.Size(152, 27)
        Me.CodeTextBox.TabIndex = 149
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 16)
        Me.Label4.TabIndex = 150
        Me.Label4.Text = "xxx"
        '
        'UpperCodeTextBox
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Me.UpperCodeTextBox.Appearance = Appearance4
        Me.UpperCodeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.UpperCodeTextBox.Location = New System.Drawing.Point(185, 39)
        Me.UpperCodeTextBox.MaxLength = 3
        Me.UpperCodeTextBox.Name = "Cx4"
        Me.UpperCodeTextBox.Size = New System.Drawing.Size(62, 27)
        Me.UpperCodeTextBox.TabIndex = 153
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 154
        Me.Label6.Text = "xxx"
        '
        'UserPanel
        '
        Me.UserPanel.BackColor = System.Drawing.Color.AntiqueWhite
        Me.UserPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserPanel.Controls.Add(Me.PasswordTextBox)
        Me.UserPanel.Controls.Add(Me.Label1)
        Me.UserPanel.Controls.Add(Me.Label2)
        Me.UserPanel.Controls.Add(Me.UserTextBox)
        Me.UserPanel.Location = New System.Drawing.Point(16, 8)
        Me.UserPanel.Name = "Panel3"
        Me.UserPanel.Size = New System.Drawing.Size(394, 110)
        Me.UserPanel.TabIndex = 156
        '
        'CodePanel
        '
        Me.CodePanel.BackColor = System.Drawing.Color.AntiqueWhite
        Me.CodePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodePanel.Controls.Add(Me.Label3)
        Me.CodePanel.Controls.Add(Me.SerialTextBox)
        Me.CodePanel.Controls.Add(Me.Label11)
        Me.CodePanel.Controls.Add(Me.Label4)
        Me.CodePanel.Controls.Add(Me.CodeTextBox)
        Me.CodePanel.Controls.Add(Me.Label6)
        Me.CodePanel.Controls.Add(Me.UpperCodeTextBox)
        Me.CodePanel.Location = New System.Drawing.Point(414, 8)
        Me.CodePanel.Name = "Panel4"
        Me.CodePanel.Size = New System.Drawing.Size(427, 110)
        Me.CodePanel.TabIndex = 157
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 157
        Me.Label3.Text = "xxx"
        '
        'SerialTextBox
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 12.0!
        Me.SerialTextBox.Appearance = Appearance5
        Me.SerialTextBox.Location = New System.Drawing.Point(185, 72)
        Me.SerialTextBox.MaxLength = 12
        Me.SerialTextBox.Name = "Cx13"
        Me.SerialTextBox.Size = New System.Drawing.Size(152, 27)
        Me.SerialTextBox.TabIndex = 156
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label11.Location = New System.Drawing.Point(249, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(174, 36)
        Me.Label11.TabIndex = 155
        Me.Label11.Text = "xxx"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DisableCheck
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DisableCheck.Appearance = Appearance6
        Me.DisableCheck.BackColor = System.Drawing.Color.Transparent
        Me.DisableCheck.BitAsociado = 0
        Me.DisableCheck.BloquearEdicion = False
        Me.DisableCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DisableCheck.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisableCheck.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.DisableCheck.Location = New System.Drawing.Point(14, 3)
        Me.DisableCheck.Name = "ChkDis"
        Me.DisableCheck.Size = New System.Drawing.Size(23, 23)
        Me.DisableCheck.TabIndex = 158
        '
        'OptionPanel
        '
        Me.OptionPanel.BackColor = System.Drawing.Color.AntiqueWhite
        Me.OptionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OptionPanel.Controls.Add(Me.Label10)
        Me.OptionPanel.Controls.Add(Me.DisableCheck)
        Me.OptionPanel.Location = New System.Drawing.Point(16, 123)
        Me.OptionPanel.Name = "Panel5"
        Me.OptionPanel.Size = New System.Drawing.Size(825, 31)
        Me.OptionPanel.TabIndex = 156
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label10.Location = New System.Drawing.Point(45, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 19)
        Me.Label10.TabIndex = 159
        Me.Label10.Text = "xxx"
        '
        'LoginActivationForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Wheat
        Me.ClientSize = New System.Drawing.Size(857, 566)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormLx_LoginActivar"
        Me.Tag = ""
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PasswordTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpperCodeTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UserPanel.ResumeLayout(False)
        Me.UserPanel.PerformLayout()
        Me.CodePanel.ResumeLayout(False)
        Me.CodePanel.PerformLayout()
        CType(Me.SerialTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionPanel.ResumeLayout(False)
        Me.OptionPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend Shadows WithEvents CancelButton As CapaRecursos.BotonNaranja
    Friend WithEvents ConfirmButton As CapaRecursos.BotonNaranja
    Friend WithEvents ErrorLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents KeyboardControl As CapaUtil.zTecladoTactil
    Friend WithEvents PasswordTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UserTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CodeTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents UpperCodeTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UserPanel As System.Windows.Forms.Panel
    Friend WithEvents CodePanel As System.Windows.Forms.Panel
    Friend WithEvents DisableCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents OptionPanel As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents SerialTextBox As CapaUtil.TellaNoEditorTexto
End Class
