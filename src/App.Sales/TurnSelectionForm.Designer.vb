<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TurnSelectionForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ControlsPanel = New System.Windows.Forms.Panel
        Me.AutoTurnLabel = New System.Windows.Forms.Label
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.TurnNumberLabel = New System.Windows.Forms.Label
        Me.NextButton = New CapaUtil.TellaNoBotonSinFoco
        Me.NextTurnLabel = New System.Windows.Forms.Label
        Me.AcceptAndUpdateButton = New CapaUtil.TellaNoBotonSinFoco
        Me.AcceptWithoutUpdateButton = New CapaUtil.TellaNoBotonSinFoco
        Me.CalculatorPanel = New System.Windows.Forms.Panel
        Me.ManualTurnLabel = New System.Windows.Forms.Label
        Me.CalculatorInput = New CapaUtil.zCalculadora
        Me.ProfileNameLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.ControlsPanel.SuspendLayout()
        Me.CalculatorPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ControlsPanel
        '
        Me.ControlsPanel.BackColor = System.Drawing.Color.White
        Me.ControlsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ControlsPanel.Controls.Add(Me.AutoTurnLabel)
        Me.ControlsPanel.Controls.Add(Me.ExitButton)
        Me.ControlsPanel.Controls.Add(Me.TurnNumberLabel)
        Me.ControlsPanel.Controls.Add(Me.NextButton)
        Me.ControlsPanel.Controls.Add(Me.NextTurnLabel)
        Me.ControlsPanel.Location = New System.Drawing.Point(8, 40)
        Me.ControlsPanel.Name = "PanelControles"
        Me.ControlsPanel.Size = New System.Drawing.Size(331, 508)
        Me.ControlsPanel.TabIndex = 68
        '
        'AutoTurnLabel
        '
        Me.AutoTurnLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AutoTurnLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AutoTurnLabel.Font = New System.Drawing.Font("Arial", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.AutoTurnLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AutoTurnLabel.Location = New System.Drawing.Point(4, 4)
        Me.AutoTurnLabel.Name = "LabelTurnoAutomatico"
        Me.AutoTurnLabel.Size = New System.Drawing.Size(322, 23)
        Me.AutoTurnLabel.TabIndex = 139
        Me.AutoTurnLabel.Text = "Turno automático"
        Me.AutoTurnLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(84, 417)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(157, 66)
        Me.ExitButton.TabIndex = 56
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TurnNumberLabel
        '
        Me.TurnNumberLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TurnNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TurnNumberLabel.Font = New System.Drawing.Font("Arial", 64.0!, System.Drawing.FontStyle.Bold)
        Me.TurnNumberLabel.ForeColor = System.Drawing.Color.LimeGreen
        Me.TurnNumberLabel.Location = New System.Drawing.Point(58, 78)
        Me.TurnNumberLabel.Name = "LblNumTurno"
        Me.TurnNumberLabel.Size = New System.Drawing.Size(210, 156)
        Me.TurnNumberLabel.TabIndex = 138
        Me.TurnNumberLabel.Text = "888"
        Me.TurnNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NextButton
        '
        Me.NextButton.Appearance = Appearance7
        Me.NextButton.BackColor = System.Drawing.Color.Transparent
        Me.NextButton.ConHover = True
        Me.NextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.NextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Siguiente
        Me.NextButton.Image = Nothing
        Me.NextButton.Location = New System.Drawing.Point(112, 261)
        Me.NextButton.Name = "BtnSiguiente"
        Me.NextButton.PressedAppearance = Appearance7
        Me.NextButton.Size = New System.Drawing.Size(100, 100)
        Me.NextButton.TabIndex = 132
        Me.NextButton.Text = Nothing
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'NextTurnLabel
        '
        Me.NextTurnLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.NextTurnLabel.Location = New System.Drawing.Point(56, 46)
        Me.NextTurnLabel.Name = "LabelSiguienteTurno"
        Me.NextTurnLabel.Size = New System.Drawing.Size(212, 23)
        Me.NextTurnLabel.TabIndex = 125
        Me.NextTurnLabel.Text = "Siguiente:"
        Me.NextTurnLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AcceptAndUpdateButton
        '
        Me.AcceptAndUpdateButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptAndUpdateButton.Appearance = Appearance13
        Me.AcceptAndUpdateButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptAndUpdateButton.ConHover = True
        Me.AcceptAndUpdateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptAndUpdateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.AcceptAndUpdateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptAndUpdateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AcceptAndUpdateButton.Image = Nothing
        Me.AcceptAndUpdateButton.Location = New System.Drawing.Point(35, 386)
        Me.AcceptAndUpdateButton.Name = "BtnAceptarActualizando"
        Me.AcceptAndUpdateButton.PressedAppearance = Appearance13
        Me.AcceptAndUpdateButton.Size = New System.Drawing.Size(248, 40)
        Me.AcceptAndUpdateButton.TabIndex = 139
        Me.AcceptAndUpdateButton.Text = "Usar turno y actualizar contador"
        Me.AcceptAndUpdateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptAndUpdateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AcceptWithoutUpdateButton
        '
        Me.AcceptWithoutUpdateButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptWithoutUpdateButton.Appearance = Appearance3
        Me.AcceptWithoutUpdateButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptWithoutUpdateButton.ConHover = True
        Me.AcceptWithoutUpdateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptWithoutUpdateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.AcceptWithoutUpdateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptWithoutUpdateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AcceptWithoutUpdateButton.Image = Nothing
        Me.AcceptWithoutUpdateButton.Location = New System.Drawing.Point(35, 443)
        Me.AcceptWithoutUpdateButton.Name = "BtnAceptarSinActualizar"
        Me.AcceptWithoutUpdateButton.PressedAppearance = Appearance3
        Me.AcceptWithoutUpdateButton.Size = New System.Drawing.Size(248, 40)
        Me.AcceptWithoutUpdateButton.TabIndex = 57
        Me.AcceptWithoutUpdateButton.Text = "Usar turno sin actualizar contador"
        Me.AcceptWithoutUpdateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptWithoutUpdateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CalculatorPanel
        '
        Me.CalculatorPanel.BackColor = System.Drawing.Color.White
        Me.CalculatorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorPanel.Controls.Add(Me.ManualTurnLabel)
        Me.CalculatorPanel.Controls.Add(Me.CalculatorInput)
        Me.CalculatorPanel.Controls.Add(Me.AcceptAndUpdateButton)
        Me.CalculatorPanel.Controls.Add(Me.AcceptWithoutUpdateButton)
        Me.CalculatorPanel.Location = New System.Drawing.Point(345, 40)
        Me.CalculatorPanel.Name = "PanelCalculadora"
        Me.CalculatorPanel.Size = New System.Drawing.Size(314, 508)
        Me.CalculatorPanel.TabIndex = 143
        '
        'ManualTurnLabel
        '
        Me.ManualTurnLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ManualTurnLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ManualTurnLabel.Font = New System.Drawing.Font("Arial", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.ManualTurnLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ManualTurnLabel.Location = New System.Drawing.Point(3, 4)
        Me.ManualTurnLabel.Name = "LabelTurnoManual"
        Me.ManualTurnLabel.Size = New System.Drawing.Size(306, 23)
        Me.ManualTurnLabel.TabIndex = 140
        Me.ManualTurnLabel.Text = "Turno manual"
        Me.ManualTurnLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalculatorInput
        '
        Me.CalculatorInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalculatorInput.AnguloGradienteTeclas = 40.0!
        Me.CalculatorInput.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CalculatorInput.BackColorInterior = System.Drawing.Color.White
        Me.CalculatorInput.BackColorPantalla = System.Drawing.Color.Black
        Me.CalculatorInput.BordeExternoTeclas = 3
        Me.CalculatorInput.BordeInternoTeclas = 2
        Me.CalculatorInput.BorderColor = System.Drawing.Color.Black
        Me.CalculatorInput.BorderRadius = 0
        Me.CalculatorInput.BorderSize = 0
        Me.CalculatorInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorInput.CerosALaIzquierda = False
        Me.CalculatorInput.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.CalculatorInput.ColorTexto = System.Drawing.Color.Empty
        Me.CalculatorInput.EnabledTeclas = True
        Me.CalculatorInput.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.CalculatorInput.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.CalculatorInput.ForeColor = System.Drawing.Color.LimeGreen
        Me.CalculatorInput.ForeColorPantalla = System.Drawing.Color.White
        Me.CalculatorInput.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.CalculatorInput.LabCal = ""
        Me.CalculatorInput.Location = New System.Drawing.Point(35, 41)
        Me.CalculatorInput.MargenDer = 8
        Me.CalculatorInput.MargenInf = 8
        Me.CalculatorInput.MargenIzq = 8
        Me.CalculatorInput.MargenSup = 8
        Me.CalculatorInput.Name = "Calculadora"
        Me.CalculatorInput.PantallaHeight = 65
        Me.CalculatorInput.PantallaVisible = True
        Me.CalculatorInput.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CalculatorInput.RadioTeclas = 4
        Me.CalculatorInput.SeparacionVerBtn = 0
        Me.CalculatorInput.SeparacionVerPant = 3
        Me.CalculatorInput.SeperacionHorBtn = 0
        Me.CalculatorInput.Size = New System.Drawing.Size(248, 324)
        Me.CalculatorInput.TabIndex = 0
        Me.CalculatorInput.TabStop = False
        Me.CalculatorInput.TamanyoSombraTeclas = 2
        '
        'ProfileNameLabel
        '
        Me.ProfileNameLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProfileNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileNameLabel.Font = New System.Drawing.Font("Arial", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileNameLabel.ForeColor = System.Drawing.Color.White
        Me.ProfileNameLabel.Location = New System.Drawing.Point(436, 8)
        Me.ProfileNameLabel.Name = "LabelNombrePerfil"
        Me.ProfileNameLabel.Size = New System.Drawing.Size(223, 26)
        Me.ProfileNameLabel.TabIndex = 144
        Me.ProfileNameLabel.Text = "PERFIL SU TURNO"
        Me.ProfileNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ProfileNameLabel.Visible = False
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Black
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TitleLabel.Location = New System.Drawing.Point(8, 8)
        Me.TitleLabel.Name = "LabelTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(421, 26)
        Me.TitleLabel.TabIndex = 145
        Me.TitleLabel.Text = "SU TURNO"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TurnSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 556)
        Me.ControlBox = False
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ProfileNameLabel)
        Me.Controls.Add(Me.CalculatorPanel)
        Me.Controls.Add(Me.ControlsPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvSuTurno"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ControlsPanel.ResumeLayout(False)
        Me.CalculatorPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ControlsPanel As System.Windows.Forms.Panel
    Friend WithEvents NextTurnLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TurnNumberLabel As System.Windows.Forms.Label
    Friend WithEvents CalculatorPanel As System.Windows.Forms.Panel
    Friend WithEvents CalculatorInput As CapaUtil.zCalculadora
    Friend WithEvents ProfileNameLabel As System.Windows.Forms.Label
    Friend WithEvents AcceptWithoutUpdateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptAndUpdateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AutoTurnLabel As System.Windows.Forms.Label
    Friend WithEvents ManualTurnLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
#End Region
End Class
