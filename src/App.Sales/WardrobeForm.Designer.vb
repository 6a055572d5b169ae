<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WardrobeForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTA: el procedimiento siguiente es necesario para el Diseñador de Windows Forms
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.PanelControls = New System.Windows.Forms.Panel
        Me.LblStatus = New System.Windows.Forms.Label
        Me.LblHangerNumber = New System.Windows.Forms.Label
        Me.LblCabinetNumber = New System.Windows.Forms.Label
        Me.BtnHanger = New CapaUtil.TellaNoBotonClick
        Me.LabelCabinet = New System.Windows.Forms.Label
        Me.BtnCabinet = New CapaUtil.TellaNoBotonClick
        Me.LabelHangerNumber = New System.Windows.Forms.Label
        Me.LblCabinetHangerName = New System.Windows.Forms.Label
        Me.PanelButtons = New System.Windows.Forms.Panel
        Me.BtnQueryHangers = New CapaUtil.TellaNoBotonSinFoco
        Me.BtnExit = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelCalculator = New System.Windows.Forms.Panel
        Me.Calculator = New CapaUtil.zCalculadora
        Me.LblCabinetOccupy = New System.Windows.Forms.Label
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.PanelControls.SuspendLayout()
        Me.PanelButtons.SuspendLayout()
        Me.PanelCalculator.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControles
        '
        Me.PanelControls.BackColor = System.Drawing.Color.White
        Me.PanelControls.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelControls.Controls.Add(Me.LblStatus)
        Me.PanelControls.Controls.Add(Me.LblHangerNumber)
        Me.PanelControls.Controls.Add(Me.LblCabinetNumber)
        Me.PanelControls.Controls.Add(Me.BtnHanger)
        Me.PanelControls.Controls.Add(Me.LabelCabinet)
        Me.PanelControls.Controls.Add(Me.BtnCabinet)
        Me.PanelControls.Controls.Add(Me.LabelHangerNumber)
        Me.PanelControls.Controls.Add(Me.LblCabinetHangerName)
        Me.PanelControls.Location = New System.Drawing.Point(8, 43)
        Me.PanelControls.Name = "PanelControles"
        Me.PanelControls.Size = New System.Drawing.Size(502, 214)
        Me.PanelControls.TabIndex = 68
        '
        'LblEstado
        '
        Me.LblStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblStatus.BackColor = System.Drawing.Color.Red
        Me.LblStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblStatus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStatus.ForeColor = System.Drawing.Color.White
        Me.LblStatus.Location = New System.Drawing.Point(44, 153)
        Me.LblStatus.Name = "LblEstado"
        Me.LblStatus.Size = New System.Drawing.Size(411, 23)
        Me.LblStatus.TabIndex = 141
        Me.LblStatus.Text = "PERCHA OCUPADA"
        Me.LblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblStatus.Visible = False
        '
        'LblNumPercha
        '
        Me.LblHangerNumber.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblHangerNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblHangerNumber.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHangerNumber.Location = New System.Drawing.Point(191, 85)
        Me.LblHangerNumber.Name = "LblNumPercha"
        Me.LblHangerNumber.Size = New System.Drawing.Size(53, 26)
        Me.LblHangerNumber.TabIndex = 138
        Me.LblHangerNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNumArmario
        '
        Me.LblCabinetNumber.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblCabinetNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCabinetNumber.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCabinetNumber.Location = New System.Drawing.Point(127, 30)
        Me.LblCabinetNumber.Name = "LblNumArmario"
        Me.LblCabinetNumber.Size = New System.Drawing.Size(53, 26)
        Me.LblCabinetNumber.TabIndex = 137
        Me.LblCabinetNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPercha
        '
        Me.BtnHanger.BackColor = System.Drawing.Color.Transparent
        Me.BtnHanger.CausesValidation = False
        Me.BtnHanger.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHanger.Location = New System.Drawing.Point(255, 85)
        Me.BtnHanger.Name = "BtnPercha"
        Me.BtnHanger.Size = New System.Drawing.Size(45, 26)
        Me.BtnHanger.TabIndex = 132
        Me.BtnHanger.TabStop = False
        Me.BtnHanger.Text = ". . ."
        Me.BtnHanger.UseVisualStyleBackColor = False
        '
        'LabelArmario
        '
        Me.LabelCabinet.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCabinet.Location = New System.Drawing.Point(41, 30)
        Me.LabelCabinet.Name = "LabelArmario"
        Me.LabelCabinet.Size = New System.Drawing.Size(72, 23)
        Me.LabelCabinet.TabIndex = 122
        Me.LabelCabinet.Text = "Armario"
        Me.LabelCabinet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnArmario
        '
        Me.BtnCabinet.BackColor = System.Drawing.Color.Transparent
        Me.BtnCabinet.CausesValidation = False
        Me.BtnCabinet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCabinet.Location = New System.Drawing.Point(191, 30)
        Me.BtnCabinet.Name = "BtnArmario"
        Me.BtnCabinet.Size = New System.Drawing.Size(45, 26)
        Me.BtnCabinet.TabIndex = 123
        Me.BtnCabinet.TabStop = False
        Me.BtnCabinet.Text = ". . ."
        Me.BtnCabinet.UseVisualStyleBackColor = False
        '
        'LabelPercha
        '
        Me.LabelHangerNumber.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHangerNumber.Location = New System.Drawing.Point(41, 87)
        Me.LabelHangerNumber.Name = "LabelPercha"
        Me.LabelHangerNumber.Size = New System.Drawing.Size(151, 23)
        Me.LabelHangerNumber.TabIndex = 125
        Me.LabelHangerNumber.Text = "Número de Percha"
        Me.LabelHangerNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNomArmarioPercha
        '
        Me.LblCabinetHangerName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCabinetHangerName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblCabinetHangerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCabinetHangerName.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCabinetHangerName.Location = New System.Drawing.Point(44, 30)
        Me.LblCabinetHangerName.Name = "LblNomArmarioPercha"
        Me.LblCabinetHangerName.Size = New System.Drawing.Size(411, 26)
        Me.LblCabinetHangerName.TabIndex = 142
        Me.LblCabinetHangerName.Text = "CHAQUETA Y BOLSO"
        Me.LblCabinetHangerName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblCabinetHangerName.Visible = False
        '
        'PanelBoton
        '
        Me.PanelButtons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelButtons.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PanelButtons.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelButtons.Controls.Add(Me.BtnQueryHangers)
        Me.PanelButtons.Controls.Add(Me.BtnExit)
        Me.PanelButtons.Location = New System.Drawing.Point(8, 267)
        Me.PanelButtons.Name = "PanelBoton"
        Me.PanelButtons.Size = New System.Drawing.Size(502, 88)
        Me.PanelButtons.TabIndex = 70
        '
        'BtnConsultarPerchas
        '
        Me.BtnQueryHangers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnQueryHangers.Appearance = Appearance1
        Me.BtnQueryHangers.BackColor = System.Drawing.Color.Transparent
        Me.BtnQueryHangers.ConHover = True
        Me.BtnQueryHangers.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnQueryHangers.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnQueryHangers.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.BtnQueryHangers.Image = Nothing
        Me.BtnQueryHangers.Location = New System.Drawing.Point(25, 23)
        Me.BtnQueryHangers.Name = "BtnConsultarPerchas"
        Me.BtnQueryHangers.PressedAppearance = Appearance1
        Me.BtnQueryHangers.Size = New System.Drawing.Size(187, 40)
        Me.BtnQueryHangers.TabIndex = 57
        Me.BtnQueryHangers.Text = "Consultar Perchas Ocupadas"
        Me.BtnQueryHangers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnQueryHangers.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'BtnSalir
        '
        Me.BtnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnExit.Appearance = Appearance2
        Me.BtnExit.BackColor = System.Drawing.Color.Transparent
        Me.BtnExit.ConHover = True
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.BtnExit.Image = Nothing
        Me.BtnExit.Location = New System.Drawing.Point(288, 23)
        Me.BtnExit.Name = "BtnSalir"
        Me.BtnExit.PressedAppearance = Appearance2
        Me.BtnExit.Size = New System.Drawing.Size(187, 40)
        Me.BtnExit.TabIndex = 56
        Me.BtnExit.Text = "Salir"
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnExit.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'PanelCalculadora
        '
        Me.PanelCalculator.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelCalculator.BackColor = System.Drawing.Color.White
        Me.PanelCalculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCalculator.Controls.Add(Me.Calculator)
        Me.PanelCalculator.Location = New System.Drawing.Point(519, 43)
        Me.PanelCalculator.Name = "PanelCalculadora"
        Me.PanelCalculator.Size = New System.Drawing.Size(276, 312)
        Me.PanelCalculator.TabIndex = 143
        '
        'Calculadora
        '
        Me.Calculator.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.White
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 0
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(13, 16)
        Me.Calculator.MargenDer = 8
        Me.Calculator.MargenInf = 8
        Me.Calculator.MargenIzq = 8
        Me.Calculator.MargenSup = 8
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 3
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(248, 276)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'LblNomArmarioOcupar
        '
        Me.LblCabinetOccupy.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCabinetOccupy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblCabinetOccupy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCabinetOccupy.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCabinetOccupy.ForeColor = System.Drawing.Color.White
        Me.LblCabinetOccupy.Location = New System.Drawing.Point(519, 8)
        Me.LblCabinetOccupy.Name = "LblNomArmarioOcupar"
        Me.LblCabinetOccupy.Size = New System.Drawing.Size(276, 26)
        Me.LblCabinetOccupy.TabIndex = 144
        Me.LblCabinetOccupy.Text = "GUARDARROPA VIP"
        Me.LblCabinetOccupy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCabinetOccupy.Visible = False
        '
        'LabelTitulo
        '
        Me.LabelTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTitle.BackColor = System.Drawing.Color.Black
        Me.LabelTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTitle.Location = New System.Drawing.Point(8, 7)
        Me.LabelTitle.Name = "LabelTitulo"
        Me.LabelTitle.Size = New System.Drawing.Size(502, 26)
        Me.LabelTitle.TabIndex = 145
        Me.LabelTitle.Text = "GUARDARROPA"
        Me.LabelTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormTpvGuardarropa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(803, 363)
        Me.ControlBox = False
        Me.Controls.Add(Me.LblCabinetOccupy)
        Me.Controls.Add(Me.LabelTitle)
        Me.Controls.Add(Me.PanelCalculator)
        Me.Controls.Add(Me.PanelButtons)
        Me.Controls.Add(Me.PanelControls)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvGuardarropa"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PanelControls.ResumeLayout(False)
        Me.PanelButtons.ResumeLayout(False)
        Me.PanelCalculator.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControls As System.Windows.Forms.Panel
    Friend WithEvents LabelHangerNumber As System.Windows.Forms.Label
    Friend WithEvents PanelButtons As System.Windows.Forms.Panel
    Friend WithEvents BtnExit As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnHanger As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblHangerNumber As System.Windows.Forms.Label
    Friend WithEvents LblCabinetHangerName As System.Windows.Forms.Label
    Friend WithEvents LblStatus As System.Windows.Forms.Label
    Friend WithEvents PanelCalculator As System.Windows.Forms.Panel
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents LblCabinetOccupy As System.Windows.Forms.Label
    Friend WithEvents LblCabinetNumber As System.Windows.Forms.Label
    Friend WithEvents LabelCabinet As System.Windows.Forms.Label
    Friend WithEvents BtnCabinet As CapaUtil.TellaNoBotonClick
    Friend WithEvents BtnQueryHangers As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LabelTitle As System.Windows.Forms.Label

End Class
