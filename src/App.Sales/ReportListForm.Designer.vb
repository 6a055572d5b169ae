<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportListForm
  Inherits System.Windows.Forms.Form

  Private components As System.ComponentModel.IContainer

  'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
  'Se puede modificar usando el Diseñador de Windows Forms.  
  'No lo modifique con el editor de código.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Me.FilterPanel = New System.Windows.Forms.Panel()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.ClearSearchTextButton = New CapaUtil.TellaNoBotonClick()
    Me.ToggleKeyboardButton = New CapaUtil.TellaNoBotonClick()
    Me.DeleteProfileButton = New CapaUtil.TellaNoBotonClick()
    Me.ReportProfileLabel = New System.Windows.Forms.Label()
    Me.ProfileSearchButton = New CapaUtil.TellaNoBotonClick()
    Me.ReportSearchLabel = New System.Windows.Forms.Label()
    Me.ReportSearchEditor = New CapaUtil.TellaNoEditorTexto()
    Me.SplitByTypeCheck = New CapaUtil.TellaNoEditorCheck()
    Me.TitleLabel = New System.Windows.Forms.Label()
    Me.FinalDateSearchButton = New CapaUtil.TellaNoBotonClick()
    Me.FinalTerminalSearchButton = New CapaUtil.TellaNoBotonClick()
    Me.InitialDateSearchButton = New CapaUtil.TellaNoBotonClick()
    Me.InitialTerminalSearchButton = New CapaUtil.TellaNoBotonClick()
    Me.ShiftSearchButton = New CapaUtil.TellaNoBotonClick()
    Me.FinalDateLabel = New CapaUtil.TellaNoLabelFormat()
    Me.FinalDateCaptionLabel = New System.Windows.Forms.Label()
    Me.InitialTerminalNameLabel = New System.Windows.Forms.Label()
    Me.InitialTerminalEditor = New CapaUtil.TellaNoLabelFormat()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.FinalTerminalNameLabel = New System.Windows.Forms.Label()
    Me.FinalTerminalEditor = New CapaUtil.TellaNoLabelFormat()
    Me.FinalTerminalLabel = New System.Windows.Forms.Label()
    Me.ShiftValueLabel = New System.Windows.Forms.Label()
    Me.ShiftLabel = New System.Windows.Forms.Label()
    Me.InitialDateLabel = New CapaUtil.TellaNoLabelFormat()
    Me.InitialDateCaptionLabel = New System.Windows.Forms.Label()
    Me.ButtonsPanel = New System.Windows.Forms.Panel()
    Me.ButtonsFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
    Me.SelectCashDateCheck = New CapaUtil.TellaNoEditorCheck()
    Me.FilterPanel.SuspendLayout()
    CType(Me.ReportSearchEditor, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.ButtonsPanel.SuspendLayout()
    Me.SuspendLayout()
    '
    'FilterPanel
    '
    Me.FilterPanel.BackColor = System.Drawing.Color.White
    Me.FilterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.FilterPanel.Controls.Add(Me.SelectCashDateCheck)
    Me.FilterPanel.Controls.Add(Me.Label2)
    Me.FilterPanel.Controls.Add(Me.ClearSearchTextButton)
    Me.FilterPanel.Controls.Add(Me.ToggleKeyboardButton)
    Me.FilterPanel.Controls.Add(Me.DeleteProfileButton)
    Me.FilterPanel.Controls.Add(Me.ReportProfileLabel)
    Me.FilterPanel.Controls.Add(Me.ProfileSearchButton)
    Me.FilterPanel.Controls.Add(Me.ReportSearchLabel)
    Me.FilterPanel.Controls.Add(Me.ReportSearchEditor)
    Me.FilterPanel.Controls.Add(Me.SplitByTypeCheck)
    Me.FilterPanel.Controls.Add(Me.TitleLabel)
    Me.FilterPanel.Controls.Add(Me.FinalDateSearchButton)
    Me.FilterPanel.Controls.Add(Me.FinalTerminalSearchButton)
    Me.FilterPanel.Controls.Add(Me.InitialDateSearchButton)
    Me.FilterPanel.Controls.Add(Me.InitialTerminalSearchButton)
    Me.FilterPanel.Controls.Add(Me.ShiftSearchButton)
    Me.FilterPanel.Controls.Add(Me.FinalDateLabel)
    Me.FilterPanel.Controls.Add(Me.FinalDateCaptionLabel)
    Me.FilterPanel.Controls.Add(Me.InitialTerminalNameLabel)
    Me.FilterPanel.Controls.Add(Me.InitialTerminalEditor)
    Me.FilterPanel.Controls.Add(Me.Label4)
    Me.FilterPanel.Controls.Add(Me.FinalTerminalNameLabel)
    Me.FilterPanel.Controls.Add(Me.FinalTerminalEditor)
    Me.FilterPanel.Controls.Add(Me.FinalTerminalLabel)
    Me.FilterPanel.Controls.Add(Me.ShiftValueLabel)
    Me.FilterPanel.Controls.Add(Me.ShiftLabel)
    Me.FilterPanel.Controls.Add(Me.InitialDateLabel)
    Me.FilterPanel.Controls.Add(Me.InitialDateCaptionLabel)
    Me.FilterPanel.Location = New System.Drawing.Point(8, 8)
    Me.FilterPanel.Name = "Panel3"
    Me.FilterPanel.Size = New System.Drawing.Size(769, 176)
    Me.FilterPanel.TabIndex = 33
    '
    'Label2
    '
    Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(5, 143)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(94, 23)
    Me.Label2.TabIndex = 90
    Me.Label2.Text = "Perfil Informes"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'ClearSearchTextButton
    '
    Me.ClearSearchTextButton.BackColor = System.Drawing.Color.Transparent
    Me.ClearSearchTextButton.CausesValidation = False
    Me.ClearSearchTextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ClearSearchTextButton.Image = My.Resources.Resources.btn_blue
    Me.ClearSearchTextButton.Location = New System.Drawing.Point(420, 111)
    Me.ClearSearchTextButton.Name = "BotonLimpiarTextoBusqueda"
    Me.ClearSearchTextButton.Size = New System.Drawing.Size(46, 23)
    Me.ClearSearchTextButton.TabIndex = 89
    Me.ClearSearchTextButton.TabStop = False
    Me.ClearSearchTextButton.Tag = "2"
    Me.ClearSearchTextButton.UseVisualStyleBackColor = False
    '
    'ToggleKeyboardButton
    '
    Me.ToggleKeyboardButton.BackColor = System.Drawing.Color.Transparent
    Me.ToggleKeyboardButton.CausesValidation = False
    Me.ToggleKeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToggleKeyboardButton.Image = My.Resources.Resources.Menos
    Me.ToggleKeyboardButton.Location = New System.Drawing.Point(472, 111)
    Me.ToggleKeyboardButton.Name = "BotonAbrirCerrarTeclado"
    Me.ToggleKeyboardButton.Size = New System.Drawing.Size(46, 23)
    Me.ToggleKeyboardButton.TabIndex = 88
    Me.ToggleKeyboardButton.TabStop = False
    Me.ToggleKeyboardButton.Tag = "2"
    Me.ToggleKeyboardButton.UseVisualStyleBackColor = False
    '
    'DeleteProfileButton
    '
    Me.DeleteProfileButton.BackColor = System.Drawing.Color.Transparent
    Me.DeleteProfileButton.CausesValidation = False
    Me.DeleteProfileButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DeleteProfileButton.Image = My.Resources.Resources.btn_blue
    Me.DeleteProfileButton.Location = New System.Drawing.Point(420, 144)
    Me.DeleteProfileButton.Name = "BorrarPerfil"
    Me.DeleteProfileButton.Size = New System.Drawing.Size(46, 23)
    Me.DeleteProfileButton.TabIndex = 87
    Me.DeleteProfileButton.TabStop = False
    Me.DeleteProfileButton.Tag = "2"
    Me.DeleteProfileButton.UseVisualStyleBackColor = False
    '
    'ReportProfileLabel
    '
    Me.ReportProfileLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.ReportProfileLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ReportProfileLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReportProfileLabel.Location = New System.Drawing.Point(105, 144)
    Me.ReportProfileLabel.Name = "LblPerfilInforme"
    Me.ReportProfileLabel.Size = New System.Drawing.Size(308, 23)
    Me.ReportProfileLabel.TabIndex = 85
    Me.ReportProfileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'ProfileSearchButton
    '
    Me.ProfileSearchButton.BackColor = System.Drawing.Color.Transparent
    Me.ProfileSearchButton.CausesValidation = False
    Me.ProfileSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ProfileSearchButton.Image = My.Resources.Resources.CUP_2
    Me.ProfileSearchButton.Location = New System.Drawing.Point(472, 143)
    Me.ProfileSearchButton.Name = "TellaNoBotonClick1"
    Me.ProfileSearchButton.Size = New System.Drawing.Size(46, 25)
    Me.ProfileSearchButton.TabIndex = 84
    Me.ProfileSearchButton.TabStop = False
    Me.ProfileSearchButton.Tag = "2"
    Me.ProfileSearchButton.UseVisualStyleBackColor = False
    '
    'ReportSearchLabel
    '
    Me.ReportSearchLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ReportSearchLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReportSearchLabel.Location = New System.Drawing.Point(5, 112)
    Me.ReportSearchLabel.Name = "LabelBuscarInforme"
    Me.ReportSearchLabel.Size = New System.Drawing.Size(94, 23)
    Me.ReportSearchLabel.TabIndex = 80
    Me.ReportSearchLabel.Text = "Buscar Informe"
    Me.ReportSearchLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'ReportSearchEditor
    '
    Me.ReportSearchEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReportSearchEditor.Location = New System.Drawing.Point(106, 112)
    Me.ReportSearchEditor.Name = "TellaNoEditorTextoBuscarInforme"
    Me.ReportSearchEditor.Size = New System.Drawing.Size(307, 23)
    Me.ReportSearchEditor.TabIndex = 78
    '
    'SplitByTypeCheck
    '
    Appearance20.BackColor = System.Drawing.Color.Transparent
    Appearance20.BackColorDisabled = System.Drawing.Color.Transparent
    Appearance20.FontData.BoldAsString = "True"
    Appearance20.FontData.Name = "Arial"
    Appearance20.FontData.SizeInPoints = 10.0!
    Appearance20.ForeColor = System.Drawing.Color.Maroon
    Me.SplitByTypeCheck.Appearance = Appearance20
    Me.SplitByTypeCheck.BackColor = System.Drawing.Color.Transparent
    Me.SplitByTypeCheck.BitAsociado = 0
    Me.SplitByTypeCheck.BloquearEdicion = False
    Me.SplitByTypeCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.SplitByTypeCheck.Location = New System.Drawing.Point(539, 111)
    Me.SplitByTypeCheck.Name = "ConFiltro"
    Me.SplitByTypeCheck.Size = New System.Drawing.Size(221, 22)
    Me.SplitByTypeCheck.TabIndex = 77
    Me.SplitByTypeCheck.Text = "Separar por Tipos"
    '
    'TitleLabel
    '
    Me.TitleLabel.BackColor = System.Drawing.Color.Black
    Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.TitleLabel.Location = New System.Drawing.Point(5, 5)
    Me.TitleLabel.Name = "Label1"
    Me.TitleLabel.Size = New System.Drawing.Size(513, 27)
    Me.TitleLabel.TabIndex = 56
    Me.TitleLabel.Text = "INFORMES DE CAJA"
    Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'FinalDateSearchButton
    '
    Me.FinalDateSearchButton.BackColor = System.Drawing.Color.Transparent
    Me.FinalDateSearchButton.CausesValidation = False
    Me.FinalDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FinalDateSearchButton.Location = New System.Drawing.Point(714, 75)
    Me.FinalDateSearchButton.Name = "BuscarFec2"
    Me.FinalDateSearchButton.Size = New System.Drawing.Size(46, 23)
    Me.FinalDateSearchButton.TabIndex = 38
    Me.FinalDateSearchButton.TabStop = False
    Me.FinalDateSearchButton.Tag = "2"
    Me.FinalDateSearchButton.Text = ". . ."
    Me.FinalDateSearchButton.UseVisualStyleBackColor = False
    '
    'FinalTerminalSearchButton
    '
    Me.FinalTerminalSearchButton.BackColor = System.Drawing.Color.Transparent
    Me.FinalTerminalSearchButton.CausesValidation = False
    Me.FinalTerminalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FinalTerminalSearchButton.Location = New System.Drawing.Point(156, 75)
    Me.FinalTerminalSearchButton.Name = "BuscarTerm2"
    Me.FinalTerminalSearchButton.Size = New System.Drawing.Size(46, 23)
    Me.FinalTerminalSearchButton.TabIndex = 36
    Me.FinalTerminalSearchButton.TabStop = False
    Me.FinalTerminalSearchButton.Tag = "2"
    Me.FinalTerminalSearchButton.Text = ". . ."
    Me.FinalTerminalSearchButton.UseVisualStyleBackColor = False
    '
    'InitialDateSearchButton
    '
    Me.InitialDateSearchButton.BackColor = System.Drawing.Color.Transparent
    Me.InitialDateSearchButton.CausesValidation = False
    Me.InitialDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.InitialDateSearchButton.Location = New System.Drawing.Point(714, 41)
    Me.InitialDateSearchButton.Name = "BuscarFec1"
    Me.InitialDateSearchButton.Size = New System.Drawing.Size(46, 23)
    Me.InitialDateSearchButton.TabIndex = 37
    Me.InitialDateSearchButton.TabStop = False
    Me.InitialDateSearchButton.Tag = "1"
    Me.InitialDateSearchButton.Text = ". . ."
    Me.InitialDateSearchButton.UseVisualStyleBackColor = False
    '
    'InitialTerminalSearchButton
    '
    Me.InitialTerminalSearchButton.BackColor = System.Drawing.Color.Transparent
    Me.InitialTerminalSearchButton.CausesValidation = False
    Me.InitialTerminalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.InitialTerminalSearchButton.Location = New System.Drawing.Point(156, 41)
    Me.InitialTerminalSearchButton.Name = "BuscarTerm1"
    Me.InitialTerminalSearchButton.Size = New System.Drawing.Size(46, 23)
    Me.InitialTerminalSearchButton.TabIndex = 35
    Me.InitialTerminalSearchButton.TabStop = False
    Me.InitialTerminalSearchButton.Tag = "1"
    Me.InitialTerminalSearchButton.Text = ". . ."
    Me.InitialTerminalSearchButton.UseVisualStyleBackColor = False
    '
    'ShiftSearchButton
    '
    Me.ShiftSearchButton.BackColor = System.Drawing.Color.Transparent
    Me.ShiftSearchButton.CausesValidation = False
    Me.ShiftSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ShiftSearchButton.Location = New System.Drawing.Point(714, 5)
    Me.ShiftSearchButton.Name = "BuscarTurno"
    Me.ShiftSearchButton.Size = New System.Drawing.Size(46, 23)
    Me.ShiftSearchButton.TabIndex = 36
    Me.ShiftSearchButton.TabStop = False
    Me.ShiftSearchButton.Text = ". . ."
    Me.ShiftSearchButton.UseVisualStyleBackColor = False
    '
    'FinalDateLabel
    '
    Me.FinalDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.FinalDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.FinalDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FinalDateLabel.Location = New System.Drawing.Point(618, 75)
    Me.FinalDateLabel.Name = "FechaFinal"
    Me.FinalDateLabel.Size = New System.Drawing.Size(90, 23)
    Me.FinalDateLabel.TabIndex = 55
    Me.FinalDateLabel.Text = "99/99/9999"
    Me.FinalDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.FinalDateLabel.Value = "99/99/9999"
    Me.FinalDateLabel.VerFechaLimite = Nothing
    '
    'FinalDateCaptionLabel
    '
    Me.FinalDateCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.FinalDateCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FinalDateCaptionLabel.Location = New System.Drawing.Point(524, 75)
    Me.FinalDateCaptionLabel.Name = "Label5"
    Me.FinalDateCaptionLabel.Size = New System.Drawing.Size(88, 23)
    Me.FinalDateCaptionLabel.TabIndex = 54
    Me.FinalDateCaptionLabel.Text = "Fecha Final"
    Me.FinalDateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'InitialTerminalNameLabel
    '
    Me.InitialTerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.InitialTerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.InitialTerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.InitialTerminalNameLabel.Location = New System.Drawing.Point(208, 41)
    Me.InitialTerminalNameLabel.Name = "NomTerminalInicial"
    Me.InitialTerminalNameLabel.Size = New System.Drawing.Size(310, 23)
    Me.InitialTerminalNameLabel.TabIndex = 52
    Me.InitialTerminalNameLabel.Text = "12345"
    Me.InitialTerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'InitialTerminalEditor
    '
    Me.InitialTerminalEditor.BackColor = System.Drawing.Color.WhiteSmoke
    Me.InitialTerminalEditor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.InitialTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.InitialTerminalEditor.Location = New System.Drawing.Point(105, 41)
    Me.InitialTerminalEditor.Name = "TermInicial"
    Me.InitialTerminalEditor.Size = New System.Drawing.Size(45, 23)
    Me.InitialTerminalEditor.TabIndex = 51
    Me.InitialTerminalEditor.Text = "12345"
    Me.InitialTerminalEditor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.InitialTerminalEditor.Value = New Decimal(New Integer() {12345, 0, 0, 0})
    Me.InitialTerminalEditor.VerFechaLimite = Nothing
    '
    'Label4
    '
    Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(5, 41)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(94, 23)
    Me.Label4.TabIndex = 50
    Me.Label4.Text = "Terminal Inicial"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'FinalTerminalNameLabel
    '
    Me.FinalTerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.FinalTerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.FinalTerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FinalTerminalNameLabel.Location = New System.Drawing.Point(208, 75)
    Me.FinalTerminalNameLabel.Name = "NomTerminalFinal"
    Me.FinalTerminalNameLabel.Size = New System.Drawing.Size(310, 23)
    Me.FinalTerminalNameLabel.TabIndex = 6
    Me.FinalTerminalNameLabel.Text = "12345"
    Me.FinalTerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'FinalTerminalEditor
    '
    Me.FinalTerminalEditor.BackColor = System.Drawing.Color.WhiteSmoke
    Me.FinalTerminalEditor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.FinalTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FinalTerminalEditor.Location = New System.Drawing.Point(106, 75)
    Me.FinalTerminalEditor.Name = "TermFinal"
    Me.FinalTerminalEditor.Size = New System.Drawing.Size(44, 23)
    Me.FinalTerminalEditor.TabIndex = 5
    Me.FinalTerminalEditor.Text = "12345"
    Me.FinalTerminalEditor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.FinalTerminalEditor.Value = New Decimal(New Integer() {12345, 0, 0, 0})
    Me.FinalTerminalEditor.VerFechaLimite = Nothing
    '
    'FinalTerminalLabel
    '
    Me.FinalTerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.FinalTerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FinalTerminalLabel.Location = New System.Drawing.Point(5, 75)
    Me.FinalTerminalLabel.Name = "LblTerminal"
    Me.FinalTerminalLabel.Size = New System.Drawing.Size(94, 23)
    Me.FinalTerminalLabel.TabIndex = 4
    Me.FinalTerminalLabel.Text = "Terminal Final"
    Me.FinalTerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'ShiftValueLabel
    '
    Me.ShiftValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.ShiftValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ShiftValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ShiftValueLabel.Location = New System.Drawing.Point(618, 5)
    Me.ShiftValueLabel.Name = "Turno"
    Me.ShiftValueLabel.Size = New System.Drawing.Size(90, 23)
    Me.ShiftValueLabel.TabIndex = 3
    Me.ShiftValueLabel.Text = "5"
    Me.ShiftValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'ShiftLabel
    '
    Me.ShiftLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ShiftLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ShiftLabel.Location = New System.Drawing.Point(524, 5)
    Me.ShiftLabel.Name = "LblTurno"
    Me.ShiftLabel.Size = New System.Drawing.Size(88, 23)
    Me.ShiftLabel.TabIndex = 2
    Me.ShiftLabel.Text = "Turno"
    Me.ShiftLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'InitialDateLabel
    '
    Me.InitialDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.InitialDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.InitialDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.InitialDateLabel.Location = New System.Drawing.Point(618, 41)
    Me.InitialDateLabel.Name = "FechaInicial"
    Me.InitialDateLabel.Size = New System.Drawing.Size(90, 23)
    Me.InitialDateLabel.TabIndex = 1
    Me.InitialDateLabel.Text = "99/99/9999"
    Me.InitialDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.InitialDateLabel.Value = "99/99/9999"
    Me.InitialDateLabel.VerFechaLimite = Nothing
    '
    'InitialDateCaptionLabel
    '
    Me.InitialDateCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.InitialDateCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.InitialDateCaptionLabel.Location = New System.Drawing.Point(524, 41)
    Me.InitialDateCaptionLabel.Name = "LblFecha"
    Me.InitialDateCaptionLabel.Size = New System.Drawing.Size(88, 23)
    Me.InitialDateCaptionLabel.TabIndex = 0
    Me.InitialDateCaptionLabel.Text = "Fecha Inicial"
    Me.InitialDateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'ButtonsPanel
    '
    Me.ButtonsPanel.BackColor = System.Drawing.Color.White
    Me.ButtonsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ButtonsPanel.Controls.Add(Me.ButtonsFlowPanel)
    Me.ButtonsPanel.Location = New System.Drawing.Point(8, 189)
    Me.ButtonsPanel.Name = "Panel1"
    Me.ButtonsPanel.Size = New System.Drawing.Size(769, 441)
    Me.ButtonsPanel.TabIndex = 34
    '
    'ButtonsFlowPanel
    '
    Me.ButtonsFlowPanel.Location = New System.Drawing.Point(0, 0)
    Me.ButtonsFlowPanel.Name = "FlowLayoutPanelBotones"
    Me.ButtonsFlowPanel.Padding = New System.Windows.Forms.Padding(5, 10, 0, 0)
    Me.ButtonsFlowPanel.Size = New System.Drawing.Size(767, 439)
    Me.ButtonsFlowPanel.TabIndex = 0
    '
    'SelectCashDateCheck
    '
    Appearance19.BackColor = System.Drawing.Color.Transparent
    Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
    Appearance19.FontData.BoldAsString = "True"
    Appearance19.FontData.Name = "Arial"
    Appearance19.FontData.SizeInPoints = 9.0!
    Appearance19.ForeColor = System.Drawing.Color.Maroon
    Me.SelectCashDateCheck.Appearance = Appearance19
    Me.SelectCashDateCheck.BackColor = System.Drawing.Color.Transparent
    Me.SelectCashDateCheck.BitAsociado = 0
    Me.SelectCashDateCheck.BloquearEdicion = False
    Me.SelectCashDateCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.SelectCashDateCheck.Location = New System.Drawing.Point(539, 139)
    Me.SelectCashDateCheck.Name = "SelecFechaCaja_Factura"
    Me.SelectCashDateCheck.Size = New System.Drawing.Size(221, 27)
    Me.SelectCashDateCheck.TabIndex = 91
    Me.SelectCashDateCheck.Text = "Selec. Fecha Caja / Fecha Factura"
    '
    'ReportListForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(783, 635)
    Me.ControlBox = False
    Me.Controls.Add(Me.ButtonsPanel)
    Me.Controls.Add(Me.FilterPanel)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
    Me.KeyPreview = True
    Me.Name = "FormTpvInformesLista"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.FilterPanel.ResumeLayout(False)
    Me.FilterPanel.PerformLayout()
    CType(Me.ReportSearchEditor, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ButtonsPanel.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub

  Friend WithEvents FilterPanel As System.Windows.Forms.Panel
  Friend WithEvents FinalTerminalNameLabel As System.Windows.Forms.Label
  Friend WithEvents FinalTerminalEditor As CapaUtil.TellaNoLabelFormat
  Friend WithEvents FinalTerminalLabel As System.Windows.Forms.Label
  Friend WithEvents ShiftValueLabel As System.Windows.Forms.Label
  Friend WithEvents ShiftLabel As System.Windows.Forms.Label
  Friend WithEvents InitialDateLabel As CapaUtil.TellaNoLabelFormat
  Friend WithEvents InitialDateCaptionLabel As System.Windows.Forms.Label
  Friend WithEvents FinalDateLabel As CapaUtil.TellaNoLabelFormat
  Friend WithEvents FinalDateCaptionLabel As System.Windows.Forms.Label
  Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel
  Friend WithEvents FinalDateSearchButton As CapaUtil.TellaNoBotonClick
  Friend WithEvents FinalTerminalSearchButton As CapaUtil.TellaNoBotonClick
  Friend WithEvents InitialDateSearchButton As CapaUtil.TellaNoBotonClick
  Friend WithEvents ShiftSearchButton As CapaUtil.TellaNoBotonClick
  Friend WithEvents TitleLabel As System.Windows.Forms.Label
  Friend WithEvents SplitByTypeCheck As CapaUtil.TellaNoEditorCheck
  Friend WithEvents ButtonsFlowPanel As System.Windows.Forms.FlowLayoutPanel
  Friend WithEvents ReportSearchEditor As CapaUtil.TellaNoEditorTexto
  Friend WithEvents ReportSearchLabel As System.Windows.Forms.Label
  Friend WithEvents InitialTerminalSearchButton As CapaUtil.TellaNoBotonClick
  Friend WithEvents InitialTerminalNameLabel As System.Windows.Forms.Label
  Friend WithEvents InitialTerminalEditor As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents ReportProfileLabel As System.Windows.Forms.Label
  Friend WithEvents ProfileSearchButton As CapaUtil.TellaNoBotonClick
  Friend WithEvents DeleteProfileButton As CapaUtil.TellaNoBotonClick
  Friend WithEvents ToggleKeyboardButton As CapaUtil.TellaNoBotonClick
  Friend WithEvents ClearSearchTextButton As CapaUtil.TellaNoBotonClick
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents SelectCashDateCheck As CapaUtil.TellaNoEditorCheck

End Class
