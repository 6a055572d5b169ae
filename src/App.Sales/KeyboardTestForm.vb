Partial Public Class KeyboardTestForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim UltraCheckEditorAppearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.ValidationCheck = New CapaUtil.TellaNoEditorCheck()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.ActionButton2 = New CapaUtil.TellaNoBotonClick()
        Me.ActionButton3 = New CapaUtil.TellaNoBotonClick()
        Me.ActionButton4 = New CapaUtil.TellaNoBotonClick()
        Me.ActionButton1 = New CapaUtil.TellaNoBotonClick()
        Me.ActionButton5 = New CapaUtil.TellaNoBotonClick()
        Me.FourthFormatter = New CapaUtil.TellaNoLabelFormat()
        Me.SixthLabel = New System.Windows.Forms.Label()
        Me.FifthLabel = New System.Windows.Forms.Label()
        Me.ThirdFormatter = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.TitleFormatter = New CapaUtil.TellaNoLabelFormat()
        Me.FirstLabel = New System.Windows.Forms.Label()
        Me.SecondLabel = New System.Windows.Forms.Label()
        Me.ThirdLabel = New System.Windows.Forms.Label()
        Me.SecondFormatter = New CapaUtil.TellaNoLabelFormat()
        Me.FourthLabel = New System.Windows.Forms.Label()
        Me.KeyPanel = New System.Windows.Forms.Panel()
        Me.KeyBinding02 = New CapaUtil.zLaTecla()
        Me.KeyBinding03 = New CapaUtil.zLaTecla()
        Me.KeyBinding04 = New CapaUtil.zLaTecla()
        Me.KeyBinding05 = New CapaUtil.zLaTecla()
        Me.KeyBinding06 = New CapaUtil.zLaTecla()
        Me.KeyBinding07 = New CapaUtil.zLaTecla()
        Me.KeyBinding08 = New CapaUtil.zLaTecla()
        Me.KeyBinding09 = New CapaUtil.zLaTecla()
        Me.KeyBinding10 = New CapaUtil.zLaTecla()
        Me.KeyBinding11 = New CapaUtil.zLaTecla()
        Me.KeyBinding12 = New CapaUtil.zLaTecla()
        Me.KeyBinding13 = New CapaUtil.zLaTecla()
        Me.KeyBinding14 = New CapaUtil.zLaTecla()
        Me.KeyBinding15 = New CapaUtil.zLaTecla()
        Me.KeyBinding16 = New CapaUtil.zLaTecla()
        Me.KeyBinding17 = New CapaUtil.zLaTecla()
        Me.KeyBinding18 = New CapaUtil.zLaTecla()
        Me.KeyBinding19 = New CapaUtil.zLaTecla()
        Me.KeyBinding20 = New CapaUtil.zLaTecla()
        Me.KeyBinding21 = New CapaUtil.zLaTecla()
        Me.KeyBinding22 = New CapaUtil.zLaTecla()
        Me.KeyBinding23 = New CapaUtil.zLaTecla()
        Me.KeyBinding24 = New CapaUtil.zLaTecla()
        Me.KeyBinding25 = New CapaUtil.zLaTecla()
        Me.KeyBinding26 = New CapaUtil.zLaTecla()
        Me.KeyBinding27 = New CapaUtil.zLaTecla()
        Me.KeyBinding28 = New CapaUtil.zLaTecla()
        Me.KeyBinding29 = New CapaUtil.zLaTecla()
        Me.KeyBinding30 = New CapaUtil.zLaTecla()
        Me.KeyBinding31 = New CapaUtil.zLaTecla()
        Me.KeyBinding32 = New CapaUtil.zLaTecla()
        Me.KeyBinding33 = New CapaUtil.zLaTecla()
        Me.KeyBinding34 = New CapaUtil.zLaTecla()
        Me.KeyBinding35 = New CapaUtil.zLaTecla()
        Me.KeyBinding36 = New CapaUtil.zLaTecla()
        Me.KeyBinding37 = New CapaUtil.zLaTecla()
        Me.KeyBinding38 = New CapaUtil.zLaTecla()
        Me.KeyBinding39 = New CapaUtil.zLaTecla()
        Me.KeyBinding40 = New CapaUtil.zLaTecla()
        Me.KeyBinding41 = New CapaUtil.zLaTecla()
        Me.KeyBinding42 = New CapaUtil.zLaTecla()
        Me.KeyBinding43 = New CapaUtil.zLaTecla()
        Me.KeyBinding44 = New CapaUtil.zLaTecla()
        Me.KeyBinding45 = New CapaUtil.zLaTecla()
        Me.KeyBinding46 = New CapaUtil.zLaTecla()
        Me.KeyBinding47 = New CapaUtil.zLaTecla()
        Me.KeyBinding48 = New CapaUtil.zLaTecla()
        Me.KeyBinding49 = New CapaUtil.zLaTecla()
        Me.KeyBinding50 = New CapaUtil.zLaTecla()
        Me.KeyBinding01 = New CapaUtil.zLaTecla()
        Me.ContentPanel.SuspendLayout()
        Me.KeyPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.ValidationCheck)
        Me.ContentPanel.Controls.Add(Me.StatusLabel)
        Me.ContentPanel.Controls.Add(Me.ActionButton2)
        Me.ContentPanel.Controls.Add(Me.ActionButton3)
        Me.ContentPanel.Controls.Add(Me.ActionButton4)
        Me.ContentPanel.Controls.Add(Me.ActionButton1)
        Me.ContentPanel.Controls.Add(Me.ActionButton5)
        Me.ContentPanel.Controls.Add(Me.FourthFormatter)
        Me.ContentPanel.Controls.Add(Me.SixthLabel)
        Me.ContentPanel.Controls.Add(Me.FifthLabel)
        Me.ContentPanel.Controls.Add(Me.ThirdFormatter)
        Me.ContentPanel.Controls.Add(Me.Label4)
        Me.ContentPanel.Controls.Add(Me.TitleLabel)
        Me.ContentPanel.Controls.Add(Me.TitleFormatter)
        Me.ContentPanel.Controls.Add(Me.FirstLabel)
        Me.ContentPanel.Controls.Add(Me.SecondLabel)
        Me.ContentPanel.Controls.Add(Me.ThirdLabel)
        Me.ContentPanel.Controls.Add(Me.SecondFormatter)
        Me.ContentPanel.Controls.Add(Me.FourthLabel)
        Me.ContentPanel.Location = New System.Drawing.Point(8, 8)
        Me.ContentPanel.Name = "Panel3"
        Me.ContentPanel.Size = New System.Drawing.Size(769, 149)
        Me.ContentPanel.TabIndex = 33
        '
        'ValidationCheck
        '
        UltraCheckEditorAppearance16.BackColor = System.Drawing.Color.Transparent
        UltraCheckEditorAppearance16.BackColorDisabled = System.Drawing.Color.Transparent
        UltraCheckEditorAppearance16.FontData.BoldAsString = "True"
        UltraCheckEditorAppearance16.FontData.Name = "Arial"
        UltraCheckEditorAppearance16.FontData.SizeInPoints = 12.0!
        UltraCheckEditorAppearance16.ForeColor = System.Drawing.Color.Maroon
        Me.ValidationCheck.Appearance = UltraCheckEditorAppearance16
        Me.ValidationCheck.BackColor = System.Drawing.Color.Transparent
        Me.ValidationCheck.BitAsociado = 0
        Me.ValidationCheck.BloquearEdicion = False
        Me.ValidationCheck.Location = New System.Drawing.Point(277, 114)
        Me.ValidationCheck.Name = "ConFiltro"
        Me.ValidationCheck.Size = New System.Drawing.Size(213, 27)
        Me.ValidationCheck.TabIndex = 77
        Me.ValidationCheck.Text = "Separar por Tipos"
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.Black
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StatusLabel.Location = New System.Drawing.Point(5, 5)
        Me.StatusLabel.Name = "Label1"
        Me.StatusLabel.Size = New System.Drawing.Size(513, 27)
        Me.StatusLabel.TabIndex = 56
        Me.StatusLabel.Text = "INFORMES DE CAJA"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ActionButton2
        '
        Me.ActionButton2.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton2.CausesValidation = False
        Me.ActionButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton2.Location = New System.Drawing.Point(714, 85)
        Me.ActionButton2.Name = "BuscarFec2"
        Me.ActionButton2.Size = New System.Drawing.Size(46, 23)
        Me.ActionButton2.TabIndex = 38
        Me.ActionButton2.TabStop = False
        Me.ActionButton2.Tag = "2"
        Me.ActionButton2.Text = ". . ."
        Me.ActionButton2.UseVisualStyleBackColor = False
        '
        'ActionButton3
        '
        Me.ActionButton3.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton3.CausesValidation = False
        Me.ActionButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton3.Location = New System.Drawing.Point(156, 85)
        Me.ActionButton3.Name = "BuscarTerm2"
        Me.ActionButton3.Size = New System.Drawing.Size(46, 23)
        Me.ActionButton3.TabIndex = 36
        Me.ActionButton3.TabStop = False
        Me.ActionButton3.Tag = "2"
        Me.ActionButton3.Text = ". . ."
        Me.ActionButton3.UseVisualStyleBackColor = False
        '
        'ActionButton4
        '
        Me.ActionButton4.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton4.CausesValidation = False
        Me.ActionButton4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton4.Location = New System.Drawing.Point(714, 46)
        Me.ActionButton4.Name = "BuscarFec1"
        Me.ActionButton4.Size = New System.Drawing.Size(46, 23)
        Me.ActionButton4.TabIndex = 37
        Me.ActionButton4.TabStop = False
        Me.ActionButton4.Tag = "1"
        Me.ActionButton4.Text = ". . ."
        Me.ActionButton4.UseVisualStyleBackColor = False
        '
        'ActionButton1
        '
        Me.ActionButton1.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton1.CausesValidation = False
        Me.ActionButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton1.Location = New System.Drawing.Point(156, 46)
        Me.ActionButton1.Name = "BuscarTerm1"
        Me.ActionButton1.Size = New System.Drawing.Size(46, 23)
        Me.ActionButton1.TabIndex = 35
        Me.ActionButton1.TabStop = False
        Me.ActionButton1.Tag = "1"
        Me.ActionButton1.Text = ". . ."
        Me.ActionButton1.UseVisualStyleBackColor = False
        '
        'ActionButton5
        '
        Me.ActionButton5.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton5.CausesValidation = False
        Me.ActionButton5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton5.Location = New System.Drawing.Point(714, 5)
        Me.ActionButton5.Name = "BuscarTurno"
        Me.ActionButton5.Size = New System.Drawing.Size(46, 23)
        Me.ActionButton5.TabIndex = 36
        Me.ActionButton5.TabStop = False
        Me.ActionButton5.Text = ". . ."
        Me.ActionButton5.UseVisualStyleBackColor = False
        '
        'FourthFormatter
        '
        Me.FourthFormatter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FourthFormatter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FourthFormatter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthFormatter.Location = New System.Drawing.Point(618, 85)
        Me.FourthFormatter.Name = "FechaFinal"
        Me.FourthFormatter.Size = New System.Drawing.Size(90, 23)
        Me.FourthFormatter.TabIndex = 55
        Me.FourthFormatter.Text = "99/99/9999"
        Me.FourthFormatter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FourthFormatter.Value = "99/99/9999"
        Me.FourthFormatter.VerFechaLimite = New Date(CType(0, Long))
        '
        'SixthLabel
        '
        Me.SixthLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SixthLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthLabel.Location = New System.Drawing.Point(524, 85)
        Me.SixthLabel.Name = "Label5"
        Me.SixthLabel.Size = New System.Drawing.Size(88, 23)
        Me.SixthLabel.TabIndex = 54
        Me.SixthLabel.Text = "Fecha Final"
        Me.SixthLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FifthLabel
        '
        Me.FifthLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FifthLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FifthLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthLabel.Location = New System.Drawing.Point(208, 46)
        Me.FifthLabel.Name = "NomTerminalInicial"
        Me.FifthLabel.Size = New System.Drawing.Size(310, 23)
        Me.FifthLabel.TabIndex = 52
        Me.FifthLabel.Text = "12345"
        Me.FifthLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ThirdFormatter
        '
        Me.ThirdFormatter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ThirdFormatter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThirdFormatter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdFormatter.Location = New System.Drawing.Point(105, 46)
        Me.ThirdFormatter.Name = "TermInicial"
        Me.ThirdFormatter.Size = New System.Drawing.Size(45, 23)
        Me.ThirdFormatter.TabIndex = 51
        Me.ThirdFormatter.Text = "12345"
        Me.ThirdFormatter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ThirdFormatter.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ThirdFormatter.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 23)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "Terminal Inicial"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(208, 85)
        Me.TitleLabel.Name = "NomTerminalFinal"
        Me.TitleLabel.Size = New System.Drawing.Size(310, 23)
        Me.TitleLabel.TabIndex = 6
        Me.TitleLabel.Text = "12345"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TitleFormatter
        '
        Me.TitleFormatter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TitleFormatter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleFormatter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleFormatter.Location = New System.Drawing.Point(106, 85)
        Me.TitleFormatter.Name = "TermFinal"
        Me.TitleFormatter.Size = New System.Drawing.Size(44, 23)
        Me.TitleFormatter.TabIndex = 5
        Me.TitleFormatter.Text = "12345"
        Me.TitleFormatter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TitleFormatter.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.TitleFormatter.VerFechaLimite = New Date(CType(0, Long))
        '
        'FirstLabel
        '
        Me.FirstLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstLabel.Location = New System.Drawing.Point(5, 85)
        Me.FirstLabel.Name = "LblTerminal"
        Me.FirstLabel.Size = New System.Drawing.Size(94, 23)
        Me.FirstLabel.TabIndex = 4
        Me.FirstLabel.Text = "Terminal Final"
        Me.FirstLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SecondLabel
        '
        Me.SecondLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SecondLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondLabel.Location = New System.Drawing.Point(618, 5)
        Me.SecondLabel.Name = "Turno"
        Me.SecondLabel.Size = New System.Drawing.Size(90, 23)
        Me.SecondLabel.TabIndex = 3
        Me.SecondLabel.Text = "5"
        Me.SecondLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ThirdLabel
        '
        Me.ThirdLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThirdLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdLabel.Location = New System.Drawing.Point(524, 5)
        Me.ThirdLabel.Name = "LblTurno"
        Me.ThirdLabel.Size = New System.Drawing.Size(88, 23)
        Me.ThirdLabel.TabIndex = 2
        Me.ThirdLabel.Text = "Turno"
        Me.ThirdLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SecondFormatter
        '
        Me.SecondFormatter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SecondFormatter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondFormatter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondFormatter.Location = New System.Drawing.Point(618, 46)
        Me.SecondFormatter.Name = "FechaInicial"
        Me.SecondFormatter.Size = New System.Drawing.Size(90, 23)
        Me.SecondFormatter.TabIndex = 1
        Me.SecondFormatter.Text = "99/99/9999"
        Me.SecondFormatter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecondFormatter.Value = "99/99/9999"
        Me.SecondFormatter.VerFechaLimite = New Date(CType(0, Long))
        '
        'FourthLabel
        '
        Me.FourthLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FourthLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthLabel.Location = New System.Drawing.Point(524, 46)
        Me.FourthLabel.Name = "LblFecha"
        Me.FourthLabel.Size = New System.Drawing.Size(88, 23)
        Me.FourthLabel.TabIndex = 0
        Me.FourthLabel.Text = "Fecha Inicial"
        Me.FourthLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KeyPanel
        '
        Me.KeyPanel.BackColor = System.Drawing.Color.White
        Me.KeyPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeyPanel.Controls.Add(Me.KeyBinding02)
        Me.KeyPanel.Controls.Add(Me.KeyBinding03)
        Me.KeyPanel.Controls.Add(Me.KeyBinding04)
        Me.KeyPanel.Controls.Add(Me.KeyBinding05)
        Me.KeyPanel.Controls.Add(Me.KeyBinding06)
        Me.KeyPanel.Controls.Add(Me.KeyBinding07)
        Me.KeyPanel.Controls.Add(Me.KeyBinding08)
        Me.KeyPanel.Controls.Add(Me.KeyBinding09)
        Me.KeyPanel.Controls.Add(Me.KeyBinding10)
        Me.KeyPanel.Controls.Add(Me.KeyBinding11)
        Me.KeyPanel.Controls.Add(Me.KeyBinding12)
        Me.KeyPanel.Controls.Add(Me.KeyBinding13)
        Me.KeyPanel.Controls.Add(Me.KeyBinding14)
        Me.KeyPanel.Controls.Add(Me.KeyBinding15)
        Me.KeyPanel.Controls.Add(Me.KeyBinding16)
        Me.KeyPanel.Controls.Add(Me.KeyBinding17)
        Me.KeyPanel.Controls.Add(Me.KeyBinding18)
        Me.KeyPanel.Controls.Add(Me.KeyBinding19)
        Me.KeyPanel.Controls.Add(Me.KeyBinding20)
        Me.KeyPanel.Controls.Add(Me.KeyBinding21)
        Me.KeyPanel.Controls.Add(Me.KeyBinding22)
        Me.KeyPanel.Controls.Add(Me.KeyBinding23)
        Me.KeyPanel.Controls.Add(Me.KeyBinding24)
        Me.KeyPanel.Controls.Add(Me.KeyBinding25)
        Me.KeyPanel.Controls.Add(Me.KeyBinding26)
        Me.KeyPanel.Controls.Add(Me.KeyBinding27)
        Me.KeyPanel.Controls.Add(Me.KeyBinding28)
        Me.KeyPanel.Controls.Add(Me.KeyBinding29)
        Me.KeyPanel.Controls.Add(Me.KeyBinding30)
        Me.KeyPanel.Controls.Add(Me.KeyBinding31)
        Me.KeyPanel.Controls.Add(Me.KeyBinding32)
        Me.KeyPanel.Controls.Add(Me.KeyBinding33)
        Me.KeyPanel.Controls.Add(Me.KeyBinding34)
        Me.KeyPanel.Controls.Add(Me.KeyBinding35)
        Me.KeyPanel.Controls.Add(Me.KeyBinding36)
        Me.KeyPanel.Controls.Add(Me.KeyBinding37)
        Me.KeyPanel.Controls.Add(Me.KeyBinding38)
        Me.KeyPanel.Controls.Add(Me.KeyBinding39)
        Me.KeyPanel.Controls.Add(Me.KeyBinding40)
        Me.KeyPanel.Controls.Add(Me.KeyBinding41)
        Me.KeyPanel.Controls.Add(Me.KeyBinding42)
        Me.KeyPanel.Controls.Add(Me.KeyBinding43)
        Me.KeyPanel.Controls.Add(Me.KeyBinding44)
        Me.KeyPanel.Controls.Add(Me.KeyBinding45)
        Me.KeyPanel.Controls.Add(Me.KeyBinding46)
        Me.KeyPanel.Controls.Add(Me.KeyBinding47)
        Me.KeyPanel.Controls.Add(Me.KeyBinding48)
        Me.KeyPanel.Controls.Add(Me.KeyBinding49)
        Me.KeyPanel.Controls.Add(Me.KeyBinding50)
        Me.KeyPanel.Controls.Add(Me.KeyBinding01)
        Me.KeyPanel.Location = New System.Drawing.Point(8, 163)
        Me.KeyPanel.Name = "Panel1"
        Me.KeyPanel.Size = New System.Drawing.Size(769, 441)
        Me.KeyPanel.TabIndex = 34
        '
        'KeyBinding02
        '
        Me.KeyBinding02.AnguloGradiente = 90.0!
        Me.KeyBinding02.BordeExterno = 1
        Me.KeyBinding02.BordeInterno = 0
        Me.KeyBinding02.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding02.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding02.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding02.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding02.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding02.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding02.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding02.ColorTexto = System.Drawing.Color.Maroon
        Me.KeyBinding02.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding02.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding02.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding02.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding02.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding02.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding02.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding02.Location = New System.Drawing.Point(613, 390)
        Me.KeyBinding02.Name = "Opc50"
        Me.KeyBinding02.Radio = 0
        Me.KeyBinding02.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding02.TabIndex = 0
        Me.KeyBinding02.TabStop = False
        Me.KeyBinding02.TamanyoSombra = 1
        Me.KeyBinding02.Text = "Salir"
        Me.KeyBinding02.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding03
        '
        Me.KeyBinding03.AnguloGradiente = 90.0!
        Me.KeyBinding03.BordeExterno = 1
        Me.KeyBinding03.BordeInterno = 0
        Me.KeyBinding03.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding03.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding03.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding03.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding03.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding03.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding03.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding03.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding03.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding03.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding03.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding03.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding03.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding03.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding03.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding03.Location = New System.Drawing.Point(613, 348)
        Me.KeyBinding03.Name = "Opc45"
        Me.KeyBinding03.Radio = 0
        Me.KeyBinding03.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding03.TabIndex = 0
        Me.KeyBinding03.TabStop = False
        Me.KeyBinding03.TamanyoSombra = 1
        Me.KeyBinding03.Text = "ABC Plus"
        Me.KeyBinding03.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding04
        '
        Me.KeyBinding04.AnguloGradiente = 90.0!
        Me.KeyBinding04.BordeExterno = 1
        Me.KeyBinding04.BordeInterno = 0
        Me.KeyBinding04.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding04.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding04.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding04.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding04.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding04.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding04.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding04.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding04.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding04.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding04.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding04.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding04.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding04.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding04.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding04.Location = New System.Drawing.Point(613, 306)
        Me.KeyBinding04.Name = "Opc40"
        Me.KeyBinding04.Radio = 0
        Me.KeyBinding04.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding04.TabIndex = 0
        Me.KeyBinding04.TabStop = False
        Me.KeyBinding04.TamanyoSombra = 1
        Me.KeyBinding04.Text = "Descuentos"
        Me.KeyBinding04.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding05
        '
        Me.KeyBinding05.AnguloGradiente = 90.0!
        Me.KeyBinding05.BordeExterno = 1
        Me.KeyBinding05.BordeInterno = 0
        Me.KeyBinding05.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding05.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding05.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding05.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding05.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding05.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding05.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding05.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding05.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding05.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding05.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding05.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding05.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding05.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding05.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding05.Location = New System.Drawing.Point(613, 264)
        Me.KeyBinding05.Name = "Opc35"
        Me.KeyBinding05.Radio = 0
        Me.KeyBinding05.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding05.TabIndex = 0
        Me.KeyBinding05.TabStop = False
        Me.KeyBinding05.TamanyoSombra = 1
        Me.KeyBinding05.Text = "FastFoods"
        Me.KeyBinding05.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding06
        '
        Me.KeyBinding06.AnguloGradiente = 90.0!
        Me.KeyBinding06.BordeExterno = 1
        Me.KeyBinding06.BordeInterno = 0
        Me.KeyBinding06.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding06.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding06.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding06.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding06.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding06.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding06.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding06.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding06.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding06.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding06.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding06.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding06.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding06.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding06.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding06.Location = New System.Drawing.Point(613, 222)
        Me.KeyBinding06.Name = "Opc30"
        Me.KeyBinding06.Radio = 0
        Me.KeyBinding06.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding06.TabIndex = 0
        Me.KeyBinding06.TabStop = False
        Me.KeyBinding06.TamanyoSombra = 1
        Me.KeyBinding06.Text = "Invitaciones"
        Me.KeyBinding06.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding07
        '
        Me.KeyBinding07.AnguloGradiente = 90.0!
        Me.KeyBinding07.BordeExterno = 1
        Me.KeyBinding07.BordeInterno = 0
        Me.KeyBinding07.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding07.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding07.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding07.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding07.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding07.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding07.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding07.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding07.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding07.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding07.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding07.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding07.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding07.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding07.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding07.Location = New System.Drawing.Point(613, 180)
        Me.KeyBinding07.Name = "Opc25"
        Me.KeyBinding07.Radio = 0
        Me.KeyBinding07.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding07.TabIndex = 0
        Me.KeyBinding07.TabStop = False
        Me.KeyBinding07.TamanyoSombra = 1
        Me.KeyBinding07.Text = "Comisiones"
        Me.KeyBinding07.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding08
        '
        Me.KeyBinding08.AnguloGradiente = 90.0!
        Me.KeyBinding08.BordeExterno = 1
        Me.KeyBinding08.BordeInterno = 0
        Me.KeyBinding08.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding08.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding08.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding08.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding08.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding08.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding08.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding08.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding08.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding08.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding08.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding08.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding08.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding08.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding08.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding08.Location = New System.Drawing.Point(613, 138)
        Me.KeyBinding08.Name = "Opc20"
        Me.KeyBinding08.Radio = 0
        Me.KeyBinding08.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding08.TabIndex = 0
        Me.KeyBinding08.TabStop = False
        Me.KeyBinding08.TamanyoSombra = 1
        Me.KeyBinding08.Text = "Empleados"
        Me.KeyBinding08.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding09
        '
        Me.KeyBinding09.AnguloGradiente = 90.0!
        Me.KeyBinding09.BordeExterno = 1
        Me.KeyBinding09.BordeInterno = 0
        Me.KeyBinding09.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding09.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding09.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding09.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding09.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding09.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding09.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding09.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding09.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding09.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding09.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding09.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding09.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding09.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding09.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding09.Location = New System.Drawing.Point(613, 96)
        Me.KeyBinding09.Name = "Opc15"
        Me.KeyBinding09.Radio = 0
        Me.KeyBinding09.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding09.TabIndex = 0
        Me.KeyBinding09.TabStop = False
        Me.KeyBinding09.TamanyoSombra = 1
        Me.KeyBinding09.Text = "Plus x Depart. General"
        Me.KeyBinding09.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding10
        '
        Me.KeyBinding10.AnguloGradiente = 90.0!
        Me.KeyBinding10.BordeExterno = 1
        Me.KeyBinding10.BordeInterno = 0
        Me.KeyBinding10.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding10.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding10.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding10.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding10.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding10.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding10.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding10.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding10.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding10.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding10.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding10.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding10.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding10.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding10.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding10.Location = New System.Drawing.Point(613, 54)
        Me.KeyBinding10.Name = "Opc10"
        Me.KeyBinding10.Radio = 0
        Me.KeyBinding10.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding10.TabIndex = 0
        Me.KeyBinding10.TabStop = False
        Me.KeyBinding10.TamanyoSombra = 1
        Me.KeyBinding10.Text = "Plus Venta"
        Me.KeyBinding10.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding11
        '
        Me.KeyBinding11.AnguloGradiente = 90.0!
        Me.KeyBinding11.BordeExterno = 1
        Me.KeyBinding11.BordeInterno = 0
        Me.KeyBinding11.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding11.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding11.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding11.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding11.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding11.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding11.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding11.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding11.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding11.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding11.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding11.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding11.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding11.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding11.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding11.Location = New System.Drawing.Point(613, 12)
        Me.KeyBinding11.Name = "Opc5"
        Me.KeyBinding11.Radio = 0
        Me.KeyBinding11.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding11.TabIndex = 0
        Me.KeyBinding11.TabStop = False
        Me.KeyBinding11.TamanyoSombra = 1
        Me.KeyBinding11.Text = "Facturas Albaranes"
        Me.KeyBinding11.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding12
        '
        Me.KeyBinding12.AnguloGradiente = 90.0!
        Me.KeyBinding12.BordeExterno = 1
        Me.KeyBinding12.BordeInterno = 0
        Me.KeyBinding12.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding12.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding12.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding12.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding12.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding12.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding12.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding12.ColorTexto = System.Drawing.Color.Maroon
        Me.KeyBinding12.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding12.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding12.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding12.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding12.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding12.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding12.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding12.Location = New System.Drawing.Point(462, 390)
        Me.KeyBinding12.Name = "Opc49"
        Me.KeyBinding12.Radio = 0
        Me.KeyBinding12.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding12.TabIndex = 0
        Me.KeyBinding12.TabStop = False
        Me.KeyBinding12.TamanyoSombra = 1
        Me.KeyBinding12.Text = "SIGUIENTE"
        Me.KeyBinding12.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding13
        '
        Me.KeyBinding13.AnguloGradiente = 90.0!
        Me.KeyBinding13.BordeExterno = 1
        Me.KeyBinding13.BordeInterno = 0
        Me.KeyBinding13.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding13.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding13.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding13.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding13.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding13.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding13.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding13.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding13.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding13.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding13.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding13.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding13.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding13.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding13.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding13.Location = New System.Drawing.Point(462, 348)
        Me.KeyBinding13.Name = "Opc44"
        Me.KeyBinding13.Radio = 0
        Me.KeyBinding13.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding13.TabIndex = 0
        Me.KeyBinding13.TabStop = False
        Me.KeyBinding13.TamanyoSombra = 1
        Me.KeyBinding13.Text = "Tickets x Empleado"
        Me.KeyBinding13.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding14
        '
        Me.KeyBinding14.AnguloGradiente = 90.0!
        Me.KeyBinding14.BordeExterno = 1
        Me.KeyBinding14.BordeInterno = 0
        Me.KeyBinding14.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding14.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding14.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding14.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding14.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding14.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding14.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding14.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding14.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding14.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding14.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding14.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding14.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding14.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding14.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding14.Location = New System.Drawing.Point(462, 306)
        Me.KeyBinding14.Name = "Opc39"
        Me.KeyBinding14.Radio = 0
        Me.KeyBinding14.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding14.TabIndex = 0
        Me.KeyBinding14.TabStop = False
        Me.KeyBinding14.TamanyoSombra = 1
        Me.KeyBinding14.Text = "Tickets Agrupados"
        Me.KeyBinding14.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding15
        '
        Me.KeyBinding15.AnguloGradiente = 90.0!
        Me.KeyBinding15.BordeExterno = 1
        Me.KeyBinding15.BordeInterno = 0
        Me.KeyBinding15.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding15.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding15.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding15.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding15.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding15.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding15.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding15.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding15.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding15.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding15.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding15.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding15.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding15.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding15.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding15.Location = New System.Drawing.Point(462, 264)
        Me.KeyBinding15.Name = "Opc34"
        Me.KeyBinding15.Radio = 0
        Me.KeyBinding15.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding15.TabIndex = 0
        Me.KeyBinding15.TabStop = False
        Me.KeyBinding15.TamanyoSombra = 1
        Me.KeyBinding15.Text = "Menús"
        Me.KeyBinding15.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding16
        '
        Me.KeyBinding16.AnguloGradiente = 90.0!
        Me.KeyBinding16.BordeExterno = 1
        Me.KeyBinding16.BordeInterno = 0
        Me.KeyBinding16.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding16.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding16.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding16.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding16.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding16.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding16.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding16.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding16.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding16.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding16.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding16.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding16.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding16.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding16.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding16.Location = New System.Drawing.Point(462, 222)
        Me.KeyBinding16.Name = "Opc29"
        Me.KeyBinding16.Radio = 0
        Me.KeyBinding16.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding16.TabIndex = 0
        Me.KeyBinding16.TabStop = False
        Me.KeyBinding16.TamanyoSombra = 1
        Me.KeyBinding16.Text = "Facturas Pendientes"
        Me.KeyBinding16.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding17
        '
        Me.KeyBinding17.AnguloGradiente = 90.0!
        Me.KeyBinding17.BordeExterno = 1
        Me.KeyBinding17.BordeInterno = 0
        Me.KeyBinding17.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding17.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding17.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding17.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding17.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding17.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding17.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding17.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding17.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding17.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding17.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding17.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding17.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding17.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding17.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding17.Location = New System.Drawing.Point(462, 180)
        Me.KeyBinding17.Name = "Opc24"
        Me.KeyBinding17.Radio = 0
        Me.KeyBinding17.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding17.TabIndex = 0
        Me.KeyBinding17.TabStop = False
        Me.KeyBinding17.TamanyoSombra = 1
        Me.KeyBinding17.Text = "Abonos"
        Me.KeyBinding17.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding18
        '
        Me.KeyBinding18.AnguloGradiente = 90.0!
        Me.KeyBinding18.BordeExterno = 1
        Me.KeyBinding18.BordeInterno = 0
        Me.KeyBinding18.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding18.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding18.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding18.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding18.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding18.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding18.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding18.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding18.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding18.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding18.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding18.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding18.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding18.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding18.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding18.Location = New System.Drawing.Point(462, 138)
        Me.KeyBinding18.Name = "Opc19"
        Me.KeyBinding18.Radio = 0
        Me.KeyBinding18.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding18.TabIndex = 0
        Me.KeyBinding18.TabStop = False
        Me.KeyBinding18.TamanyoSombra = 1
        Me.KeyBinding18.Text = "Anulaciones"
        Me.KeyBinding18.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding19
        '
        Me.KeyBinding19.AnguloGradiente = 90.0!
        Me.KeyBinding19.BordeExterno = 1
        Me.KeyBinding19.BordeInterno = 0
        Me.KeyBinding19.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding19.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding19.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding19.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding19.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding19.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding19.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding19.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding19.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding19.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding19.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding19.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding19.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding19.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding19.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding19.Location = New System.Drawing.Point(462, 96)
        Me.KeyBinding19.Name = "Opc14"
        Me.KeyBinding19.Radio = 0
        Me.KeyBinding19.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding19.TabIndex = 0
        Me.KeyBinding19.TabStop = False
        Me.KeyBinding19.TamanyoSombra = 1
        Me.KeyBinding19.Text = "Plus x Depart."
        Me.KeyBinding19.Text2 = "Personal"
        Me.KeyBinding19.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding20
        '
        Me.KeyBinding20.AnguloGradiente = 90.0!
        Me.KeyBinding20.BordeExterno = 1
        Me.KeyBinding20.BordeInterno = 0
        Me.KeyBinding20.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding20.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding20.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding20.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding20.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding20.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding20.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding20.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding20.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding20.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding20.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding20.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding20.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding20.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding20.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding20.Location = New System.Drawing.Point(462, 54)
        Me.KeyBinding20.Name = "Opc9"
        Me.KeyBinding20.Radio = 0
        Me.KeyBinding20.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding20.TabIndex = 0
        Me.KeyBinding20.TabStop = False
        Me.KeyBinding20.TamanyoSombra = 1
        Me.KeyBinding20.Text = "Departamentos General"
        Me.KeyBinding20.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding21
        '
        Me.KeyBinding21.AnguloGradiente = 90.0!
        Me.KeyBinding21.BordeExterno = 1
        Me.KeyBinding21.BordeInterno = 0
        Me.KeyBinding21.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding21.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding21.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding21.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding21.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding21.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding21.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding21.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding21.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding21.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding21.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding21.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding21.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding21.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding21.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding21.Location = New System.Drawing.Point(462, 12)
        Me.KeyBinding21.Name = "Opc4"
        Me.KeyBinding21.Radio = 0
        Me.KeyBinding21.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding21.TabIndex = 0
        Me.KeyBinding21.TabStop = False
        Me.KeyBinding21.TamanyoSombra = 1
        Me.KeyBinding21.Text = "Facturas"
        Me.KeyBinding21.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding22
        '
        Me.KeyBinding22.AnguloGradiente = 90.0!
        Me.KeyBinding22.BordeExterno = 1
        Me.KeyBinding22.BordeInterno = 0
        Me.KeyBinding22.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding22.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding22.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding22.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding22.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding22.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding22.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding22.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding22.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding22.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding22.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding22.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding22.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding22.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding22.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding22.Location = New System.Drawing.Point(311, 390)
        Me.KeyBinding22.Name = "Opc48"
        Me.KeyBinding22.Radio = 0
        Me.KeyBinding22.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding22.TabIndex = 0
        Me.KeyBinding22.TabStop = False
        Me.KeyBinding22.TamanyoSombra = 1
        Me.KeyBinding22.Text = "Departamentos"
        Me.KeyBinding22.Text2 = "Desglosado"
        Me.KeyBinding22.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding23
        '
        Me.KeyBinding23.AnguloGradiente = 90.0!
        Me.KeyBinding23.BordeExterno = 1
        Me.KeyBinding23.BordeInterno = 0
        Me.KeyBinding23.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding23.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding23.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding23.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding23.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding23.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding23.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding23.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding23.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding23.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding23.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding23.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding23.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding23.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding23.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding23.Location = New System.Drawing.Point(311, 348)
        Me.KeyBinding23.Name = "Opc43"
        Me.KeyBinding23.Radio = 0
        Me.KeyBinding23.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding23.TabIndex = 0
        Me.KeyBinding23.TabStop = False
        Me.KeyBinding23.TamanyoSombra = 1
        Me.KeyBinding23.Text = "Plus y Descuentos"
        Me.KeyBinding23.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding24
        '
        Me.KeyBinding24.AnguloGradiente = 90.0!
        Me.KeyBinding24.BordeExterno = 1
        Me.KeyBinding24.BordeInterno = 0
        Me.KeyBinding24.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding24.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding24.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding24.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding24.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding24.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding24.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding24.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding24.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding24.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding24.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding24.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding24.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding24.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding24.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding24.Location = New System.Drawing.Point(311, 306)
        Me.KeyBinding24.Name = "Opc38"
        Me.KeyBinding24.Radio = 0
        Me.KeyBinding24.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding24.TabIndex = 0
        Me.KeyBinding24.TabStop = False
        Me.KeyBinding24.TamanyoSombra = 1
        Me.KeyBinding24.Text = "Tickets Agrupados"
        Me.KeyBinding24.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding25
        '
        Me.KeyBinding25.AnguloGradiente = 90.0!
        Me.KeyBinding25.BordeExterno = 1
        Me.KeyBinding25.BordeInterno = 0
        Me.KeyBinding25.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding25.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding25.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding25.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding25.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding25.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding25.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding25.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding25.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding25.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding25.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding25.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding25.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding25.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding25.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding25.Location = New System.Drawing.Point(311, 264)
        Me.KeyBinding25.Name = "Opc33"
        Me.KeyBinding25.Radio = 0
        Me.KeyBinding25.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding25.TabIndex = 0
        Me.KeyBinding25.TabStop = False
        Me.KeyBinding25.TamanyoSombra = 1
        Me.KeyBinding25.Text = "Invitaciones / Mesas"
        Me.KeyBinding25.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding26
        '
        Me.KeyBinding26.AnguloGradiente = 90.0!
        Me.KeyBinding26.BordeExterno = 1
        Me.KeyBinding26.BordeInterno = 0
        Me.KeyBinding26.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding26.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding26.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding26.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding26.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding26.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding26.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding26.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding26.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding26.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding26.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding26.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding26.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding26.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding26.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding26.Location = New System.Drawing.Point(311, 222)
        Me.KeyBinding26.Name = "Opc28"
        Me.KeyBinding26.Radio = 0
        Me.KeyBinding26.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding26.TabIndex = 0
        Me.KeyBinding26.TabStop = False
        Me.KeyBinding26.TamanyoSombra = 1
        Me.KeyBinding26.Text = "Mesas / Salones"
        Me.KeyBinding26.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding27
        '
        Me.KeyBinding27.AnguloGradiente = 90.0!
        Me.KeyBinding27.BordeExterno = 1
        Me.KeyBinding27.BordeInterno = 0
        Me.KeyBinding27.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding27.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding27.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding27.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding27.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding27.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding27.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding27.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding27.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding27.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding27.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding27.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding27.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding27.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding27.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding27.Location = New System.Drawing.Point(311, 180)
        Me.KeyBinding27.Name = "Opc23"
        Me.KeyBinding27.Radio = 0
        Me.KeyBinding27.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding27.TabIndex = 0
        Me.KeyBinding27.TabStop = False
        Me.KeyBinding27.TamanyoSombra = 1
        Me.KeyBinding27.Text = "Arqueo de Caja"
        Me.KeyBinding27.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding28
        '
        Me.KeyBinding28.AnguloGradiente = 90.0!
        Me.KeyBinding28.BordeExterno = 1
        Me.KeyBinding28.BordeInterno = 0
        Me.KeyBinding28.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding28.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding28.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding28.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding28.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding28.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding28.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding28.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding28.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding28.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding28.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding28.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding28.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding28.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding28.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding28.Location = New System.Drawing.Point(311, 138)
        Me.KeyBinding28.Name = "Opc18"
        Me.KeyBinding28.Radio = 0
        Me.KeyBinding28.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding28.TabIndex = 0
        Me.KeyBinding28.TabStop = False
        Me.KeyBinding28.TamanyoSombra = 1
        Me.KeyBinding28.Text = "Artículos x Horas"
        Me.KeyBinding28.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding29
        '
        Me.KeyBinding29.AnguloGradiente = 90.0!
        Me.KeyBinding29.BordeExterno = 1
        Me.KeyBinding29.BordeInterno = 0
        Me.KeyBinding29.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding29.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding29.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding29.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding29.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding29.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding29.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding29.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding29.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding29.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding29.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding29.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding29.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding29.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding29.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding29.Location = New System.Drawing.Point(311, 96)
        Me.KeyBinding29.Name = "Opc13"
        Me.KeyBinding29.Radio = 0
        Me.KeyBinding29.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding29.TabIndex = 0
        Me.KeyBinding29.TabStop = False
        Me.KeyBinding29.TamanyoSombra = 1
        Me.KeyBinding29.Text = "Plus x Depart. Venta"
        Me.KeyBinding29.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding30
        '
        Me.KeyBinding30.AnguloGradiente = 90.0!
        Me.KeyBinding30.BordeExterno = 1
        Me.KeyBinding30.BordeInterno = 0
        Me.KeyBinding30.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding30.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding30.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding30.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding30.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding30.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding30.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding30.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding30.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding30.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding30.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding30.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding30.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding30.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding30.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding30.Location = New System.Drawing.Point(311, 54)
        Me.KeyBinding30.Name = "Opc8"
        Me.KeyBinding30.Radio = 0
        Me.KeyBinding30.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding30.TabIndex = 0
        Me.KeyBinding30.TabStop = False
        Me.KeyBinding30.TamanyoSombra = 1
        Me.KeyBinding30.Text = "Departamentos"
        Me.KeyBinding30.Text2 = "Personal"
        Me.KeyBinding30.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding31
        '
        Me.KeyBinding31.AnguloGradiente = 90.0!
        Me.KeyBinding31.BordeExterno = 1
        Me.KeyBinding31.BordeInterno = 0
        Me.KeyBinding31.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding31.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding31.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding31.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding31.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding31.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding31.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding31.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding31.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding31.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding31.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding31.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding31.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding31.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding31.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding31.Location = New System.Drawing.Point(311, 12)
        Me.KeyBinding31.Name = "Opc3"
        Me.KeyBinding31.Radio = 0
        Me.KeyBinding31.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding31.TabIndex = 0
        Me.KeyBinding31.TabStop = False
        Me.KeyBinding31.TamanyoSombra = 1
        Me.KeyBinding31.Text = "Tickets Mesas"
        Me.KeyBinding31.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding32
        '
        Me.KeyBinding32.AnguloGradiente = 90.0!
        Me.KeyBinding32.BordeExterno = 1
        Me.KeyBinding32.BordeInterno = 0
        Me.KeyBinding32.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding32.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding32.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding32.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding32.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding32.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding32.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding32.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding32.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding32.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding32.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding32.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding32.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding32.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding32.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding32.Location = New System.Drawing.Point(160, 390)
        Me.KeyBinding32.Name = "Opc47"
        Me.KeyBinding32.Radio = 0
        Me.KeyBinding32.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding32.TabIndex = 0
        Me.KeyBinding32.TabStop = False
        Me.KeyBinding32.TamanyoSombra = 1
        Me.KeyBinding32.Text = "Agrupaciones Plus"
        Me.KeyBinding32.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding33
        '
        Me.KeyBinding33.AnguloGradiente = 90.0!
        Me.KeyBinding33.BordeExterno = 1
        Me.KeyBinding33.BordeInterno = 0
        Me.KeyBinding33.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding33.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding33.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding33.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding33.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding33.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding33.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding33.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding33.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding33.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding33.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding33.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding33.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding33.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding33.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding33.Location = New System.Drawing.Point(160, 348)
        Me.KeyBinding33.Name = "Opc42"
        Me.KeyBinding33.Radio = 0
        Me.KeyBinding33.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding33.TabIndex = 0
        Me.KeyBinding33.TabStop = False
        Me.KeyBinding33.TamanyoSombra = 1
        Me.KeyBinding33.Text = "Plus x Empleados"
        Me.KeyBinding33.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding34
        '
        Me.KeyBinding34.AnguloGradiente = 90.0!
        Me.KeyBinding34.BordeExterno = 1
        Me.KeyBinding34.BordeInterno = 0
        Me.KeyBinding34.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding34.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding34.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding34.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding34.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding34.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding34.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding34.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding34.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding34.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding34.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding34.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding34.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding34.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding34.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding34.Location = New System.Drawing.Point(160, 306)
        Me.KeyBinding34.Name = "Opc37"
        Me.KeyBinding34.Radio = 0
        Me.KeyBinding34.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding34.TabIndex = 0
        Me.KeyBinding34.TabStop = False
        Me.KeyBinding34.TamanyoSombra = 1
        Me.KeyBinding34.Text = "Suplementos"
        Me.KeyBinding34.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding35
        '
        Me.KeyBinding35.AnguloGradiente = 90.0!
        Me.KeyBinding35.BordeExterno = 1
        Me.KeyBinding35.BordeInterno = 0
        Me.KeyBinding35.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding35.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding35.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding35.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding35.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding35.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding35.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding35.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding35.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding35.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding35.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding35.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding35.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding35.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding35.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding35.Location = New System.Drawing.Point(160, 264)
        Me.KeyBinding35.Name = "Opc32"
        Me.KeyBinding35.Radio = 0
        Me.KeyBinding35.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding35.TabIndex = 0
        Me.KeyBinding35.TabStop = False
        Me.KeyBinding35.TamanyoSombra = 1
        Me.KeyBinding35.Text = "Propinas"
        Me.KeyBinding35.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding36
        '
        Me.KeyBinding36.AnguloGradiente = 90.0!
        Me.KeyBinding36.BordeExterno = 1
        Me.KeyBinding36.BordeInterno = 0
        Me.KeyBinding36.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding36.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding36.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding36.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding36.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding36.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding36.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding36.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding36.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding36.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding36.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding36.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding36.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding36.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding36.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding36.Location = New System.Drawing.Point(160, 222)
        Me.KeyBinding36.Name = "Opc27"
        Me.KeyBinding36.Radio = 0
        Me.KeyBinding36.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding36.TabIndex = 0
        Me.KeyBinding36.TabStop = False
        Me.KeyBinding36.TamanyoSombra = 1
        Me.KeyBinding36.Text = "Traspaso Hotel"
        Me.KeyBinding36.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding37
        '
        Me.KeyBinding37.AnguloGradiente = 90.0!
        Me.KeyBinding37.BordeExterno = 1
        Me.KeyBinding37.BordeInterno = 0
        Me.KeyBinding37.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding37.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding37.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding37.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding37.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding37.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding37.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding37.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding37.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding37.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding37.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding37.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding37.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding37.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding37.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding37.Location = New System.Drawing.Point(160, 180)
        Me.KeyBinding37.Name = "Opc22"
        Me.KeyBinding37.Radio = 0
        Me.KeyBinding37.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding37.TabIndex = 0
        Me.KeyBinding37.TabStop = False
        Me.KeyBinding37.TamanyoSombra = 1
        Me.KeyBinding37.Text = "Total Ventas"
        Me.KeyBinding37.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding38
        '
        Me.KeyBinding38.AnguloGradiente = 90.0!
        Me.KeyBinding38.BordeExterno = 1
        Me.KeyBinding38.BordeInterno = 0
        Me.KeyBinding38.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding38.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding38.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding38.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding38.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding38.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding38.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding38.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding38.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding38.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding38.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding38.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding38.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding38.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding38.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding38.Location = New System.Drawing.Point(160, 138)
        Me.KeyBinding38.Name = "Opc17"
        Me.KeyBinding38.Radio = 0
        Me.KeyBinding38.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding38.TabIndex = 0
        Me.KeyBinding38.TabStop = False
        Me.KeyBinding38.TamanyoSombra = 1
        Me.KeyBinding38.Text = "Detalle Horas"
        Me.KeyBinding38.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding39
        '
        Me.KeyBinding39.AnguloGradiente = 90.0!
        Me.KeyBinding39.BordeExterno = 1
        Me.KeyBinding39.BordeInterno = 0
        Me.KeyBinding39.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding39.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding39.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding39.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding39.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding39.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding39.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding39.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding39.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding39.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding39.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding39.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding39.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding39.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding39.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding39.Location = New System.Drawing.Point(160, 96)
        Me.KeyBinding39.Name = "Opc12"
        Me.KeyBinding39.Radio = 0
        Me.KeyBinding39.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding39.TabIndex = 0
        Me.KeyBinding39.TabStop = False
        Me.KeyBinding39.TamanyoSombra = 1
        Me.KeyBinding39.Text = "Plus General"
        Me.KeyBinding39.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding40
        '
        Me.KeyBinding40.AnguloGradiente = 90.0!
        Me.KeyBinding40.BordeExterno = 1
        Me.KeyBinding40.BordeInterno = 0
        Me.KeyBinding40.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding40.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding40.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding40.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding40.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding40.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding40.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding40.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding40.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding40.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding40.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding40.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding40.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding40.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding40.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding40.Location = New System.Drawing.Point(160, 54)
        Me.KeyBinding40.Name = "Opc7"
        Me.KeyBinding40.Radio = 0
        Me.KeyBinding40.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding40.TabIndex = 0
        Me.KeyBinding40.TabStop = False
        Me.KeyBinding40.TamanyoSombra = 1
        Me.KeyBinding40.Text = "Departamentos Venta"
        Me.KeyBinding40.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding41
        '
        Me.KeyBinding41.AnguloGradiente = 90.0!
        Me.KeyBinding41.BordeExterno = 1
        Me.KeyBinding41.BordeInterno = 0
        Me.KeyBinding41.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding41.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding41.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding41.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding41.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding41.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding41.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding41.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding41.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding41.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding41.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding41.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding41.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding41.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding41.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding41.Location = New System.Drawing.Point(160, 12)
        Me.KeyBinding41.Name = "Opc2"
        Me.KeyBinding41.Radio = 0
        Me.KeyBinding41.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding41.TabIndex = 0
        Me.KeyBinding41.TabStop = False
        Me.KeyBinding41.TamanyoSombra = 1
        Me.KeyBinding41.Text = "Tickets Barra"
        Me.KeyBinding41.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding42
        '
        Me.KeyBinding42.AnguloGradiente = 90.0!
        Me.KeyBinding42.BordeExterno = 1
        Me.KeyBinding42.BordeInterno = 0
        Me.KeyBinding42.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding42.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding42.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding42.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding42.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding42.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding42.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding42.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding42.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding42.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding42.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding42.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding42.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding42.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding42.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding42.Location = New System.Drawing.Point(9, 390)
        Me.KeyBinding42.Name = "Opc46"
        Me.KeyBinding42.Radio = 0
        Me.KeyBinding42.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding42.TabIndex = 0
        Me.KeyBinding42.TabStop = False
        Me.KeyBinding42.TamanyoSombra = 1
        Me.KeyBinding42.Text = "Combinados"
        Me.KeyBinding42.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding43
        '
        Me.KeyBinding43.AnguloGradiente = 90.0!
        Me.KeyBinding43.BordeExterno = 1
        Me.KeyBinding43.BordeInterno = 0
        Me.KeyBinding43.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding43.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding43.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding43.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding43.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding43.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding43.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding43.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding43.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding43.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding43.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding43.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding43.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding43.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding43.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding43.Location = New System.Drawing.Point(9, 348)
        Me.KeyBinding43.Name = "Opc41"
        Me.KeyBinding43.Radio = 0
        Me.KeyBinding43.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding43.TabIndex = 0
        Me.KeyBinding43.TabStop = False
        Me.KeyBinding43.TamanyoSombra = 1
        Me.KeyBinding43.Text = "Resumen Iva"
        Me.KeyBinding43.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding44
        '
        Me.KeyBinding44.AnguloGradiente = 90.0!
        Me.KeyBinding44.BordeExterno = 1
        Me.KeyBinding44.BordeInterno = 0
        Me.KeyBinding44.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding44.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding44.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding44.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding44.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding44.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding44.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding44.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding44.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding44.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding44.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding44.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding44.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding44.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding44.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding44.Location = New System.Drawing.Point(9, 306)
        Me.KeyBinding44.Name = "Opc36"
        Me.KeyBinding44.Radio = 0
        Me.KeyBinding44.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding44.TabIndex = 0
        Me.KeyBinding44.TabStop = False
        Me.KeyBinding44.TamanyoSombra = 1
        Me.KeyBinding44.Text = "Consulta Documentos"
        Me.KeyBinding44.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding45
        '
        Me.KeyBinding45.AnguloGradiente = 90.0!
        Me.KeyBinding45.BordeExterno = 1
        Me.KeyBinding45.BordeInterno = 0
        Me.KeyBinding45.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding45.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding45.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding45.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding45.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding45.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding45.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding45.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding45.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding45.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding45.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding45.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding45.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding45.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding45.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding45.Location = New System.Drawing.Point(9, 264)
        Me.KeyBinding45.Name = "Opc31"
        Me.KeyBinding45.Radio = 0
        Me.KeyBinding45.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding45.TabIndex = 0
        Me.KeyBinding45.TabStop = False
        Me.KeyBinding45.TamanyoSombra = 1
        Me.KeyBinding45.Text = "Personal"
        Me.KeyBinding45.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding46
        '
        Me.KeyBinding46.AnguloGradiente = 90.0!
        Me.KeyBinding46.BordeExterno = 1
        Me.KeyBinding46.BordeInterno = 0
        Me.KeyBinding46.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding46.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding46.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding46.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding46.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding46.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding46.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding46.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding46.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding46.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding46.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding46.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding46.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding46.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding46.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding46.Location = New System.Drawing.Point(9, 222)
        Me.KeyBinding46.Name = "Opc26"
        Me.KeyBinding46.Radio = 0
        Me.KeyBinding46.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding46.TabIndex = 0
        Me.KeyBinding46.TabStop = False
        Me.KeyBinding46.TamanyoSombra = 1
        Me.KeyBinding46.Text = "Comisiones x Plus"
        Me.KeyBinding46.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding47
        '
        Me.KeyBinding47.AnguloGradiente = 90.0!
        Me.KeyBinding47.BordeExterno = 1
        Me.KeyBinding47.BordeInterno = 0
        Me.KeyBinding47.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding47.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding47.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding47.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding47.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding47.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding47.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding47.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding47.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding47.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding47.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding47.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding47.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding47.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding47.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding47.Location = New System.Drawing.Point(9, 180)
        Me.KeyBinding47.Name = "Opc21"
        Me.KeyBinding47.Radio = 0
        Me.KeyBinding47.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding47.TabIndex = 0
        Me.KeyBinding47.TabStop = False
        Me.KeyBinding47.TamanyoSombra = 1
        Me.KeyBinding47.Text = "Resumen Diario"
        Me.KeyBinding47.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding48
        '
        Me.KeyBinding48.AnguloGradiente = 90.0!
        Me.KeyBinding48.BordeExterno = 1
        Me.KeyBinding48.BordeInterno = 0
        Me.KeyBinding48.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding48.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding48.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding48.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding48.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding48.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding48.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding48.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding48.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding48.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding48.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding48.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding48.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding48.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding48.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding48.Location = New System.Drawing.Point(9, 138)
        Me.KeyBinding48.Name = "Opc16"
        Me.KeyBinding48.Radio = 0
        Me.KeyBinding48.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding48.TabIndex = 0
        Me.KeyBinding48.TabStop = False
        Me.KeyBinding48.TamanyoSombra = 1
        Me.KeyBinding48.Text = "Horas"
        Me.KeyBinding48.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding49
        '
        Me.KeyBinding49.AnguloGradiente = 90.0!
        Me.KeyBinding49.BordeExterno = 1
        Me.KeyBinding49.BordeInterno = 0
        Me.KeyBinding49.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding49.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding49.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding49.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding49.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding49.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding49.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding49.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding49.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding49.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding49.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding49.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding49.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding49.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding49.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding49.Location = New System.Drawing.Point(9, 96)
        Me.KeyBinding49.Name = "Opc11"
        Me.KeyBinding49.Radio = 0
        Me.KeyBinding49.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding49.TabIndex = 0
        Me.KeyBinding49.TabStop = False
        Me.KeyBinding49.TamanyoSombra = 1
        Me.KeyBinding49.Text = "Plus Personal"
        Me.KeyBinding49.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding50
        '
        Me.KeyBinding50.AnguloGradiente = 90.0!
        Me.KeyBinding50.BordeExterno = 1
        Me.KeyBinding50.BordeInterno = 0
        Me.KeyBinding50.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding50.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding50.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding50.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding50.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding50.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding50.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding50.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding50.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding50.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding50.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding50.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding50.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding50.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding50.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding50.Location = New System.Drawing.Point(9, 54)
        Me.KeyBinding50.Name = "Opc6"
        Me.KeyBinding50.Radio = 0
        Me.KeyBinding50.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding50.TabIndex = 0
        Me.KeyBinding50.TabStop = False
        Me.KeyBinding50.TamanyoSombra = 1
        Me.KeyBinding50.Text = "Resumen Total"
        Me.KeyBinding50.TextoCadenaLimite = "CANCELARR"
        '
        'KeyBinding01
        '
        Me.KeyBinding01.AnguloGradiente = 90.0!
        Me.KeyBinding01.BordeExterno = 1
        Me.KeyBinding01.BordeInterno = 0
        Me.KeyBinding01.CodTeclaProgramada = CType(0D, Decimal)
        Me.KeyBinding01.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.KeyBinding01.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.KeyBinding01.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.KeyBinding01.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding01.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.KeyBinding01.ColorIntInicial = System.Drawing.Color.White
        Me.KeyBinding01.ColorTexto = System.Drawing.Color.Navy
        Me.KeyBinding01.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.KeyBinding01.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.KeyBinding01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBinding01.ForeColor = System.Drawing.Color.Black
        Me.KeyBinding01.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.KeyBinding01.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding01.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.KeyBinding01.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.KeyBinding01.Location = New System.Drawing.Point(9, 12)
        Me.KeyBinding01.Name = "Opc1"
        Me.KeyBinding01.Radio = 0
        Me.KeyBinding01.Size = New System.Drawing.Size(145, 36)
        Me.KeyBinding01.TabIndex = 0
        Me.KeyBinding01.TabStop = False
        Me.KeyBinding01.TamanyoSombra = 1
        Me.KeyBinding01.Text = "Apuntes de Caja"
        Me.KeyBinding01.TextoCadenaLimite = "CANCELARR"
        '
        'FormTpvInformes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 608)
        Me.ControlBox = False
        Me.Controls.Add(Me.KeyPanel)
        Me.Controls.Add(Me.ContentPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvInformes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ContentPanel.ResumeLayout(False)
        Me.KeyPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
