<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PasswordEntryForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GradientPanel As CapaUtil.TellaNoPanelDegradado
    Friend WithEvents PromptLabel As System.Windows.Forms.Label
    Friend WithEvents KeypadControl As CapaUtil.zCalculadora
    Friend WithEvents FocusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.GradientPanel = New CapaUtil.TellaNoPanelDegradado
        Me.PromptLabel = New System.Windows.Forms.Label
        Me.KeypadControl = New CapaUtil.zCalculadora
        Me.FocusTextBox = New System.Windows.Forms.TextBox
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco
        Me.GradientPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TellaNoPanelDegradado1
        '
        Me.GradientPanel.ColorBorde = System.Drawing.Color.Black
        Me.GradientPanel.ColorDegradado1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GradientPanel.ColorDegradado2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GradientPanel.Controls.Add(Me.PromptLabel)
        Me.GradientPanel.Controls.Add(Me.KeypadControl)
        Me.GradientPanel.Controls.Add(Me.FocusTextBox)
        Me.GradientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GradientPanel.Location = New System.Drawing.Point(0, 0)
        Me.GradientPanel.Name = "TellaNoPanelDegradado1"
        Me.GradientPanel.Size = New System.Drawing.Size(860, 660)
        Me.GradientPanel.TabIndex = 0
        Me.GradientPanel.TamanyoBorde = 1
        '
        'Label1
        '
        Me.PromptLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PromptLabel.BackColor = System.Drawing.Color.Transparent
        Me.PromptLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PromptLabel.Location = New System.Drawing.Point(147, 120)
        Me.PromptLabel.Name = "Label1"
        Me.PromptLabel.Size = New System.Drawing.Size(567, 36)
        Me.PromptLabel.TabIndex = 22
        Me.PromptLabel.Text = "INTRODUZCA CONTRASEÑA USUARIO"
        Me.PromptLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Calcul
        '
        Me.KeypadControl.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KeypadControl.AnguloGradienteTeclas = 40
        Me.KeypadControl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.KeypadControl.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.KeypadControl.BackColorPantalla = System.Drawing.Color.Black
        Me.KeypadControl.BordeExternoTeclas = 3
        Me.KeypadControl.BordeInternoTeclas = 2
        Me.KeypadControl.BorderColor = System.Drawing.Color.Black
        Me.KeypadControl.BorderRadius = 0
        Me.KeypadControl.BorderSize = 1
        Me.KeypadControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeypadControl.CerosALaIzquierda = True
        Me.KeypadControl.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.KeypadControl.ColorTexto = System.Drawing.Color.Empty
        Me.KeypadControl.EnabledTeclas = True
        Me.KeypadControl.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeypadControl.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.KeypadControl.ForeColorPantalla = System.Drawing.Color.White
        Me.KeypadControl.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeypadControl.LabCal = ""
        Me.KeypadControl.Location = New System.Drawing.Point(297, 207)
        Me.KeypadControl.MargenDer = 8
        Me.KeypadControl.MargenInf = 8
        Me.KeypadControl.MargenIzq = 8
        Me.KeypadControl.MargenSup = 8
        Me.KeypadControl.Name = "Calcul"
        Me.KeypadControl.PantallaHeight = 25
        Me.KeypadControl.PantallaVisible = True
        Me.KeypadControl.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.KeypadControl.RadioTeclas = 4
        Me.KeypadControl.SeparacionVerBtn = 0
        Me.KeypadControl.SeparacionVerPant = 5
        Me.KeypadControl.SeperacionHorBtn = 0
        Me.KeypadControl.Size = New System.Drawing.Size(267, 289)
        Me.KeypadControl.TabIndex = 0
        Me.KeypadControl.TabStop = False
        Me.KeypadControl.TamanyoSombraTeclas = 2
        '
        'txtConFoco
        '
        Me.FocusTextBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.FocusTextBox.Location = New System.Drawing.Point(369, 304)
        Me.FocusTextBox.Name = "txtConFoco"
        Me.FocusTextBox.Size = New System.Drawing.Size(111, 20)
        Me.FocusTextBox.TabIndex = 28
        '
        'lblTitulo
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "lblTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(860, 52)
        Me.TitleLabel.TabIndex = 38
        Me.TitleLabel.Text = "Control Usuario"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonPanel.Controls.Add(Me.AcceptButton)
        Me.ButtonPanel.Controls.Add(Me.CancelButton)
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 590)
        Me.ButtonPanel.Name = "Panel1"
        Me.ButtonPanel.Size = New System.Drawing.Size(860, 70)
        Me.ButtonPanel.TabIndex = 39
        '
        'BotonAceptar
        '
        Me.AcceptButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.AcceptButton.Appearance = Appearance1
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(465, 13)
        Me.AcceptButton.MinimumSize = New System.Drawing.Size(122, 45)
        Me.AcceptButton.Name = "BotonAceptar"
        Me.AcceptButton.PressedAppearance = Appearance1
        Me.AcceptButton.Size = New System.Drawing.Size(122, 45)
        Me.AcceptButton.TabIndex = 36
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BotonCancelar
        '
        Me.CancelButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CancelButton.Appearance = Appearance2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(257, 13)
        Me.CancelButton.MinimumSize = New System.Drawing.Size(122, 45)
        Me.CancelButton.Name = "BotonCancelar"
        Me.CancelButton.PressedAppearance = Appearance2
        Me.CancelButton.Size = New System.Drawing.Size(122, 45)
        Me.CancelButton.TabIndex = 35
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'zFormEntradaUsuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(860, 660)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.GradientPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(860, 660)
        Me.MinimumSize = New System.Drawing.Size(860, 660)
        Me.Name = "zFormEntradaUsuario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.GradientPanel.ResumeLayout(False)
        Me.GradientPanel.PerformLayout()
        Me.ButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
