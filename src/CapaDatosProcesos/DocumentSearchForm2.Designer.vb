<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentSearchForm2
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.MoveDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MoveUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.DocumentGrid = New CapaUtil.TellaNoGrid()
        Me.SearchPanel = New System.Windows.Forms.Panel()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.InitialDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchDateButton = New CapaUtil.TellaNoBotonClick()
        Me.DateCaptionLabel = New System.Windows.Forms.Label()
        Me.TerminalCodeLabel = New CapaUtil.TellaNoLabelFormat()
        Me.InitialShiftLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TerminalCaptionLabel = New System.Windows.Forms.Label()
        Me.SearchShiftButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.ShiftCaptionLabel = New System.Windows.Forms.Label()
        Me.InitialTerminalNameLabel = New System.Windows.Forms.Label()
        Me.DocumentDetailPanel = New System.Windows.Forms.Panel()
        Me.TotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalCaptionLabel = New System.Windows.Forms.Label()
        Me.StreetCodeCaptionLabel = New System.Windows.Forms.Label()
        Me.ZoneLabel = New System.Windows.Forms.Label()
        Me.StreetLabel = New System.Windows.Forms.Label()
        Me.NifValueLabel = New System.Windows.Forms.Label()
        Me.NifCaptionLabel = New System.Windows.Forms.Label()
        Me.PostalCodeLabel = New System.Windows.Forms.Label()
        Me.PostalCodeCaptionLabel = New System.Windows.Forms.Label()
        Me.MobilePhoneLabel = New System.Windows.Forms.Label()
        Me.MobilePhoneCaptionLabel = New System.Windows.Forms.Label()
        Me.LandlinePhoneLabel = New System.Windows.Forms.Label()
        Me.LandlinePhoneCaptionLabel = New System.Windows.Forms.Label()
        Me.TownLabel = New System.Windows.Forms.Label()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.AddressCaptionLabel = New System.Windows.Forms.Label()
        Me.ZoneCaptionLabel = New System.Windows.Forms.Label()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.NameCaptionLabel = New System.Windows.Forms.Label()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.CodeCaptionLabel = New System.Windows.Forms.Label()
        Me.OnScreenKeyboard = New CapaUtil.zTecladoTactil()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.SearchCaptionLabel = New System.Windows.Forms.Label()
        Me.SidePanel = New System.Windows.Forms.Panel()
        Me.RightButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LeftButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.DocumentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SearchPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.FilterPanel.SuspendLayout()
        Me.DocumentDetailPanel.SuspendLayout()
        Me.SidePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.SidePanel)
        Me.PanelPpal.Controls.Add(Me.SearchPanel)
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1005, 712)
        '
        'MoveDownButton
        '
        Me.MoveDownButton.Appearance = Appearance1
        Me.MoveDownButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveDownButton.ConHover = True
        Me.MoveDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.MoveDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.MoveDownButton.Image = Nothing
        Me.MoveDownButton.Location = New System.Drawing.Point(3, 223)
        Me.MoveDownButton.Name = "Bajar"
        Me.MoveDownButton.PressedAppearance = Appearance1
        Me.MoveDownButton.Size = New System.Drawing.Size(45, 45)
        Me.MoveDownButton.TabIndex = 85
        Me.MoveDownButton.Text = Nothing
        Me.MoveDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoveDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'MoveUpButton
        '
        Me.MoveUpButton.Appearance = Appearance2
        Me.MoveUpButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveUpButton.ConHover = True
        Me.MoveUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.MoveUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.MoveUpButton.Image = Nothing
        Me.MoveUpButton.Location = New System.Drawing.Point(3, 3)
        Me.MoveUpButton.Name = "Subir"
        Me.MoveUpButton.PressedAppearance = Appearance2
        Me.MoveUpButton.Size = New System.Drawing.Size(45, 45)
        Me.MoveUpButton.TabIndex = 84
        Me.MoveUpButton.Text = Nothing
        Me.MoveUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoveUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.DocumentGrid)
        Me.GridPanel.Location = New System.Drawing.Point(3, 3)
        Me.GridPanel.Name = "Panel2"
        Me.GridPanel.Size = New System.Drawing.Size(943, 273)
        Me.GridPanel.TabIndex = 86
        '
        'DocumentGrid
        '
        Me.DocumentGrid.ArribaAbajo = False
        Me.DocumentGrid.AsignarLayoutEdicion = False
        Me.DocumentGrid.AsignarLayoutLectura = True
        Me.DocumentGrid.BloquearEdicion = False
        Me.DocumentGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.BackColor2 = System.Drawing.Color.SlateGray
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DocumentGrid.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.DocumentGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.DocumentGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.DocumentGrid.DisplayLayout.Override.RowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Me.DocumentGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance6
        Me.DocumentGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance7.BackColor = System.Drawing.Color.SlateGray
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Appearance7.ForeColor = System.Drawing.Color.White
        Me.DocumentGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance7
        Me.DocumentGrid.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.DocumentGrid.Location = New System.Drawing.Point(3, 3)
        Me.DocumentGrid.Name = "GridDoc"
        Me.DocumentGrid.Size = New System.Drawing.Size(935, 265)
        Me.DocumentGrid.TabIndex = 0
        '
        'SearchPanel
        '
        Me.SearchPanel.BackColor = System.Drawing.Color.White
        Me.SearchPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchPanel.Controls.Add(Me.ButtonPanel)
        Me.SearchPanel.Controls.Add(Me.FilterPanel)
        Me.SearchPanel.Controls.Add(Me.DocumentDetailPanel)
        Me.SearchPanel.Controls.Add(Me.OnScreenKeyboard)
        Me.SearchPanel.Controls.Add(Me.SearchTextBox)
        Me.SearchPanel.Controls.Add(Me.SearchCaptionLabel)
        Me.SearchPanel.Location = New System.Drawing.Point(3, 278)
        Me.SearchPanel.Name = "Panel1"
        Me.SearchPanel.Size = New System.Drawing.Size(998, 433)
        Me.SearchPanel.TabIndex = 87
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonPanel.Controls.Add(Me.PrintButton)
        Me.ButtonPanel.Controls.Add(Me.ExitButton)
        Me.ButtonPanel.Location = New System.Drawing.Point(805, 159)
        Me.ButtonPanel.Name = "Panel6"
        Me.ButtonPanel.Size = New System.Drawing.Size(192, 269)
        Me.ButtonPanel.TabIndex = 130
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance8
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(13, 57)
        Me.PrintButton.Name = "Imprimir"
        Me.PrintButton.PressedAppearance = Appearance8
        Me.PrintButton.Size = New System.Drawing.Size(164, 42)
        Me.PrintButton.TabIndex = 109
        Me.PrintButton.Text = "Imprimir Documento"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance9
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(13, 167)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance9
        Me.ExitButton.Size = New System.Drawing.Size(164, 42)
        Me.ExitButton.TabIndex = 114
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'FilterPanel
        '
        Me.FilterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterPanel.Controls.Add(Me.InitialDateLabel)
        Me.FilterPanel.Controls.Add(Me.SearchDateButton)
        Me.FilterPanel.Controls.Add(Me.DateCaptionLabel)
        Me.FilterPanel.Controls.Add(Me.TerminalCodeLabel)
        Me.FilterPanel.Controls.Add(Me.InitialShiftLabel)
        Me.FilterPanel.Controls.Add(Me.TerminalCaptionLabel)
        Me.FilterPanel.Controls.Add(Me.SearchShiftButton)
        Me.FilterPanel.Controls.Add(Me.SearchTerminalButton)
        Me.FilterPanel.Controls.Add(Me.ShiftCaptionLabel)
        Me.FilterPanel.Controls.Add(Me.InitialTerminalNameLabel)
        Me.FilterPanel.Location = New System.Drawing.Point(729, 3)
        Me.FilterPanel.Name = "Panel5"
        Me.FilterPanel.Size = New System.Drawing.Size(261, 150)
        Me.FilterPanel.TabIndex = 129
        '
        'InitialDateLabel
        '
        Me.InitialDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateLabel.Location = New System.Drawing.Point(72, 113)
        Me.InitialDateLabel.Name = "FechaInicial"
        Me.InitialDateLabel.Size = New System.Drawing.Size(69, 23)
        Me.InitialDateLabel.TabIndex = 131
        Me.InitialDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InitialDateLabel.Value = Nothing
        Me.InitialDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchDateButton
        '
        Me.SearchDateButton.CausesValidation = False
        Me.SearchDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDateButton.Location = New System.Drawing.Point(178, 114)
        Me.SearchDateButton.Name = "BuscarFecha"
        Me.SearchDateButton.Size = New System.Drawing.Size(69, 25)
        Me.SearchDateButton.TabIndex = 130
        Me.SearchDateButton.TabStop = False
        Me.SearchDateButton.Text = ". . ."
        Me.SearchDateButton.UseVisualStyleBackColor = True
        '
        'DateCaptionLabel
        '
        Me.DateCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaptionLabel.Location = New System.Drawing.Point(6, 115)
        Me.DateCaptionLabel.Name = "Label1"
        Me.DateCaptionLabel.Size = New System.Drawing.Size(60, 23)
        Me.DateCaptionLabel.TabIndex = 129
        Me.DateCaptionLabel.Text = "Fecha"
        Me.DateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TerminalCodeLabel
        '
        Me.TerminalCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalCodeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalCodeLabel.Location = New System.Drawing.Point(72, 20)
        Me.TerminalCodeLabel.Name = "TerminalCodigo"
        Me.TerminalCodeLabel.Size = New System.Drawing.Size(47, 23)
        Me.TerminalCodeLabel.TabIndex = 124
        Me.TerminalCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalCodeLabel.Value = Nothing
        Me.TerminalCodeLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialShiftLabel
        '
        Me.InitialShiftLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialShiftLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialShiftLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialShiftLabel.Location = New System.Drawing.Point(72, 78)
        Me.InitialShiftLabel.Name = "TurnoInicial"
        Me.InitialShiftLabel.Size = New System.Drawing.Size(47, 23)
        Me.InitialShiftLabel.TabIndex = 128
        Me.InitialShiftLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InitialShiftLabel.Value = Nothing
        Me.InitialShiftLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'TerminalCaptionLabel
        '
        Me.TerminalCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalCaptionLabel.Location = New System.Drawing.Point(6, 22)
        Me.TerminalCaptionLabel.Name = "Label4"
        Me.TerminalCaptionLabel.Size = New System.Drawing.Size(60, 23)
        Me.TerminalCaptionLabel.TabIndex = 123
        Me.TerminalCaptionLabel.Text = "Terminal"
        Me.TerminalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchShiftButton
        '
        Me.SearchShiftButton.CausesValidation = False
        Me.SearchShiftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchShiftButton.Location = New System.Drawing.Point(178, 79)
        Me.SearchShiftButton.Name = "BuscarTurno"
        Me.SearchShiftButton.Size = New System.Drawing.Size(69, 25)
        Me.SearchShiftButton.TabIndex = 127
        Me.SearchShiftButton.TabStop = False
        Me.SearchShiftButton.Text = ". . ."
        Me.SearchShiftButton.UseVisualStyleBackColor = True
        '
        'SearchTerminalButton
        '
        Me.SearchTerminalButton.CausesValidation = False
        Me.SearchTerminalButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTerminalButton.Location = New System.Drawing.Point(178, 19)
        Me.SearchTerminalButton.Name = "BuscarTerm1"
        Me.SearchTerminalButton.Size = New System.Drawing.Size(69, 23)
        Me.SearchTerminalButton.TabIndex = 122
        Me.SearchTerminalButton.TabStop = False
        Me.SearchTerminalButton.Tag = "1"
        Me.SearchTerminalButton.Text = ". . ."
        Me.SearchTerminalButton.UseVisualStyleBackColor = True
        '
        'ShiftCaptionLabel
        '
        Me.ShiftCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftCaptionLabel.Location = New System.Drawing.Point(6, 80)
        Me.ShiftCaptionLabel.Name = "LblTurno"
        Me.ShiftCaptionLabel.Size = New System.Drawing.Size(60, 23)
        Me.ShiftCaptionLabel.TabIndex = 126
        Me.ShiftCaptionLabel.Text = "Turno"
        Me.ShiftCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialTerminalNameLabel
        '
        Me.InitialTerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialTerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialTerminalNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTerminalNameLabel.Location = New System.Drawing.Point(72, 46)
        Me.InitialTerminalNameLabel.Name = "NomTerminalInicial"
        Me.InitialTerminalNameLabel.Size = New System.Drawing.Size(175, 23)
        Me.InitialTerminalNameLabel.TabIndex = 125
        Me.InitialTerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DocumentDetailPanel
        '
        Me.DocumentDetailPanel.BackColor = System.Drawing.Color.White
        Me.DocumentDetailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocumentDetailPanel.Controls.Add(Me.TotalLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.TotalCaptionLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.StreetCodeCaptionLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.ZoneLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.StreetLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.NifValueLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.NifCaptionLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.PostalCodeLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.PostalCodeCaptionLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.MobilePhoneLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.MobilePhoneCaptionLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.LandlinePhoneLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.LandlinePhoneCaptionLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.TownLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.AddressLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.AddressCaptionLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.ZoneCaptionLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.NameLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.NameCaptionLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.CodeLabel)
        Me.DocumentDetailPanel.Controls.Add(Me.CodeCaptionLabel)
        Me.DocumentDetailPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentDetailPanel.Location = New System.Drawing.Point(3, 3)
        Me.DocumentDetailPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.DocumentDetailPanel.Name = "Panel4"
        Me.DocumentDetailPanel.Size = New System.Drawing.Size(722, 150)
        Me.DocumentDetailPanel.TabIndex = 121
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(612, 116)
        Me.TotalLabel.Name = "LblTotal"
        Me.TotalLabel.Size = New System.Drawing.Size(91, 22)
        Me.TotalLabel.TabIndex = 130
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalLabel.Value = Nothing
        Me.TotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'TotalCaptionLabel
        '
        Me.TotalCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCaptionLabel.Location = New System.Drawing.Point(534, 116)
        Me.TotalCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TotalCaptionLabel.Name = "Label8"
        Me.TotalCaptionLabel.Size = New System.Drawing.Size(77, 23)
        Me.TotalCaptionLabel.TabIndex = 23
        Me.TotalCaptionLabel.Text = "Total Doc."
        Me.TotalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StreetCodeCaptionLabel
        '
        Me.StreetCodeCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StreetCodeCaptionLabel.Location = New System.Drawing.Point(8, 62)
        Me.StreetCodeCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StreetCodeCaptionLabel.Name = "Label5"
        Me.StreetCodeCaptionLabel.Size = New System.Drawing.Size(70, 23)
        Me.StreetCodeCaptionLabel.TabIndex = 22
        Me.StreetCodeCaptionLabel.Text = "Cód.Calle"
        Me.StreetCodeCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZoneLabel
        '
        Me.ZoneLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ZoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZoneLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoneLabel.Location = New System.Drawing.Point(206, 62)
        Me.ZoneLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ZoneLabel.Name = "LblZona"
        Me.ZoneLabel.Size = New System.Drawing.Size(314, 22)
        Me.ZoneLabel.TabIndex = 21
        Me.ZoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ZoneLabel.UseMnemonic = False
        '
        'StreetLabel
        '
        Me.StreetLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StreetLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StreetLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StreetLabel.Location = New System.Drawing.Point(86, 62)
        Me.StreetLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StreetLabel.Name = "LblCalle"
        Me.StreetLabel.Size = New System.Drawing.Size(60, 22)
        Me.StreetLabel.TabIndex = 20
        Me.StreetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NifValueLabel
        '
        Me.NifValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NifValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NifValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifValueLabel.ForeColor = System.Drawing.Color.Black
        Me.NifValueLabel.Location = New System.Drawing.Point(612, 89)
        Me.NifValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NifValueLabel.Name = "LblNif"
        Me.NifValueLabel.Size = New System.Drawing.Size(91, 22)
        Me.NifValueLabel.TabIndex = 19
        Me.NifValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NifCaptionLabel
        '
        Me.NifCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifCaptionLabel.Location = New System.Drawing.Point(534, 89)
        Me.NifCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NifCaptionLabel.Name = "Label22"
        Me.NifCaptionLabel.Size = New System.Drawing.Size(77, 23)
        Me.NifCaptionLabel.TabIndex = 18
        Me.NifCaptionLabel.Text = "N.I.F."
        Me.NifCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PostalCodeLabel
        '
        Me.PostalCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PostalCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PostalCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCodeLabel.ForeColor = System.Drawing.Color.Black
        Me.PostalCodeLabel.Location = New System.Drawing.Point(86, 116)
        Me.PostalCodeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PostalCodeLabel.Name = "LblCP"
        Me.PostalCodeLabel.Size = New System.Drawing.Size(91, 22)
        Me.PostalCodeLabel.TabIndex = 17
        Me.PostalCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PostalCodeCaptionLabel
        '
        Me.PostalCodeCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCodeCaptionLabel.Location = New System.Drawing.Point(8, 116)
        Me.PostalCodeCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PostalCodeCaptionLabel.Name = "Label20"
        Me.PostalCodeCaptionLabel.Size = New System.Drawing.Size(77, 23)
        Me.PostalCodeCaptionLabel.TabIndex = 16
        Me.PostalCodeCaptionLabel.Text = "C.P."
        Me.PostalCodeCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MobilePhoneLabel
        '
        Me.MobilePhoneLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MobilePhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MobilePhoneLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobilePhoneLabel.ForeColor = System.Drawing.Color.Black
        Me.MobilePhoneLabel.Location = New System.Drawing.Point(612, 62)
        Me.MobilePhoneLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MobilePhoneLabel.Name = "LblMovil"
        Me.MobilePhoneLabel.Size = New System.Drawing.Size(91, 22)
        Me.MobilePhoneLabel.TabIndex = 15
        Me.MobilePhoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MobilePhoneCaptionLabel
        '
        Me.MobilePhoneCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobilePhoneCaptionLabel.Location = New System.Drawing.Point(534, 62)
        Me.MobilePhoneCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MobilePhoneCaptionLabel.Name = "Label18"
        Me.MobilePhoneCaptionLabel.Size = New System.Drawing.Size(77, 23)
        Me.MobilePhoneCaptionLabel.TabIndex = 14
        Me.MobilePhoneCaptionLabel.Text = "Tel. Móvil"
        Me.MobilePhoneCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LandlinePhoneLabel
        '
        Me.LandlinePhoneLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LandlinePhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LandlinePhoneLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LandlinePhoneLabel.ForeColor = System.Drawing.Color.Black
        Me.LandlinePhoneLabel.Location = New System.Drawing.Point(612, 35)
        Me.LandlinePhoneLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LandlinePhoneLabel.Name = "LblFijo"
        Me.LandlinePhoneLabel.Size = New System.Drawing.Size(91, 22)
        Me.LandlinePhoneLabel.TabIndex = 13
        Me.LandlinePhoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LandlinePhoneCaptionLabel
        '
        Me.LandlinePhoneCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LandlinePhoneCaptionLabel.Location = New System.Drawing.Point(533, 35)
        Me.LandlinePhoneCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LandlinePhoneCaptionLabel.Name = "Label16"
        Me.LandlinePhoneCaptionLabel.Size = New System.Drawing.Size(77, 23)
        Me.LandlinePhoneCaptionLabel.TabIndex = 12
        Me.LandlinePhoneCaptionLabel.Text = "Tel. Fijo"
        Me.LandlinePhoneCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TownLabel
        '
        Me.TownLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TownLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TownLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TownLabel.Location = New System.Drawing.Point(185, 116)
        Me.TownLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TownLabel.Name = "LblPoblacion"
        Me.TownLabel.Size = New System.Drawing.Size(335, 22)
        Me.TownLabel.TabIndex = 11
        Me.TownLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TownLabel.UseMnemonic = False
        '
        'AddressLabel
        '
        Me.AddressLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Location = New System.Drawing.Point(86, 89)
        Me.AddressLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AddressLabel.Name = "LblDireccion"
        Me.AddressLabel.Size = New System.Drawing.Size(434, 22)
        Me.AddressLabel.TabIndex = 9
        Me.AddressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddressLabel.UseMnemonic = False
        '
        'AddressCaptionLabel
        '
        Me.AddressCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressCaptionLabel.Location = New System.Drawing.Point(8, 89)
        Me.AddressCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AddressCaptionLabel.Name = "Label12"
        Me.AddressCaptionLabel.Size = New System.Drawing.Size(70, 23)
        Me.AddressCaptionLabel.TabIndex = 8
        Me.AddressCaptionLabel.Text = "Dirección"
        Me.AddressCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZoneCaptionLabel
        '
        Me.ZoneCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoneCaptionLabel.Location = New System.Drawing.Point(154, 61)
        Me.ZoneCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ZoneCaptionLabel.Name = "Label10"
        Me.ZoneCaptionLabel.Size = New System.Drawing.Size(44, 23)
        Me.ZoneCaptionLabel.TabIndex = 6
        Me.ZoneCaptionLabel.Text = "Zona"
        Me.ZoneCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NameLabel
        '
        Me.NameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(86, 35)
        Me.NameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NameLabel.Name = "LblNombre"
        Me.NameLabel.Size = New System.Drawing.Size(434, 22)
        Me.NameLabel.TabIndex = 3
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NameLabel.UseMnemonic = False
        '
        'NameCaptionLabel
        '
        Me.NameCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameCaptionLabel.Location = New System.Drawing.Point(8, 35)
        Me.NameCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NameCaptionLabel.Name = "Label6"
        Me.NameCaptionLabel.Size = New System.Drawing.Size(77, 23)
        Me.NameCaptionLabel.TabIndex = 2
        Me.NameCaptionLabel.Text = "Nombre"
        Me.NameCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CodeLabel
        '
        Me.CodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.ForeColor = System.Drawing.Color.Black
        Me.CodeLabel.Location = New System.Drawing.Point(86, 8)
        Me.CodeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CodeLabel.Name = "LblCodigo"
        Me.CodeLabel.Size = New System.Drawing.Size(91, 22)
        Me.CodeLabel.TabIndex = 1
        Me.CodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CodeCaptionLabel
        '
        Me.CodeCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeCaptionLabel.Location = New System.Drawing.Point(8, 8)
        Me.CodeCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CodeCaptionLabel.Name = "Label3"
        Me.CodeCaptionLabel.Size = New System.Drawing.Size(77, 23)
        Me.CodeCaptionLabel.TabIndex = 0
        Me.CodeCaptionLabel.Text = "Código"
        Me.CodeCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OnScreenKeyboard
        '
        Me.OnScreenKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.OnScreenKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OnScreenKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnScreenKeyboard.Location = New System.Drawing.Point(3, 190)
        Me.OnScreenKeyboard.Margin = New System.Windows.Forms.Padding(4)
        Me.OnScreenKeyboard.Name = "ZTecladoTactil1"
        Me.OnScreenKeyboard.Size = New System.Drawing.Size(796, 238)
        Me.OnScreenKeyboard.TabIndex = 120
        Me.OnScreenKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.OnScreenKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.OnScreenKeyboard.zControlTexto = Me.SearchTextBox
        Me.OnScreenKeyboard.zCursores = True
        Me.OnScreenKeyboard.zEntradaTexto = False
        Me.OnScreenKeyboard.zEnviarPulsacionToParentOwner = False
        Me.OnScreenKeyboard.zPosicionFija = False
        Me.OnScreenKeyboard.zTitulo = "Descripción Teclado"
        Me.OnScreenKeyboard.zVisualizarTitulo = False
        '
        'SearchTextBox
        '
        Me.SearchTextBox.BackColor = System.Drawing.Color.Black
        Me.SearchTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextBox.ForeColor = System.Drawing.Color.White
        Me.SearchTextBox.Location = New System.Drawing.Point(233, 159)
        Me.SearchTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SearchTextBox.Name = "Texto"
        Me.SearchTextBox.Size = New System.Drawing.Size(566, 25)
        Me.SearchTextBox.TabIndex = 119
        '
        'SearchCaptionLabel
        '
        Me.SearchCaptionLabel.BackColor = System.Drawing.Color.White
        Me.SearchCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchCaptionLabel.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchCaptionLabel.Location = New System.Drawing.Point(3, 159)
        Me.SearchCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SearchCaptionLabel.Name = "Label2"
        Me.SearchCaptionLabel.Size = New System.Drawing.Size(222, 25)
        Me.SearchCaptionLabel.TabIndex = 118
        Me.SearchCaptionLabel.Text = "TEXTO A BUSCAR EN :"
        Me.SearchCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SidePanel
        '
        Me.SidePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SidePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SidePanel.Controls.Add(Me.RightButton)
        Me.SidePanel.Controls.Add(Me.LeftButton)
        Me.SidePanel.Controls.Add(Me.MoveUpButton)
        Me.SidePanel.Controls.Add(Me.MoveDownButton)
        Me.SidePanel.Location = New System.Drawing.Point(948, 3)
        Me.SidePanel.Name = "Panel3"
        Me.SidePanel.Size = New System.Drawing.Size(53, 273)
        Me.SidePanel.TabIndex = 115
        '
        'RightButton
        '
        Me.RightButton.Appearance = Appearance10
        Me.RightButton.BackColor = System.Drawing.Color.Transparent
        Me.RightButton.ConHover = True
        Me.RightButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RightButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.RightButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.RightButton.Image = Nothing
        Me.RightButton.Location = New System.Drawing.Point(3, 150)
        Me.RightButton.Name = "Derecha"
        Me.RightButton.PressedAppearance = Appearance10
        Me.RightButton.Size = New System.Drawing.Size(45, 45)
        Me.RightButton.TabIndex = 87
        Me.RightButton.Text = Nothing
        Me.RightButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RightButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'LeftButton
        '
        Me.LeftButton.Appearance = Appearance11
        Me.LeftButton.BackColor = System.Drawing.Color.Transparent
        Me.LeftButton.ConHover = True
        Me.LeftButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LeftButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
        Me.LeftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.LeftButton.Image = Nothing
        Me.LeftButton.Location = New System.Drawing.Point(3, 76)
        Me.LeftButton.Name = "Izquierda"
        Me.LeftButton.PressedAppearance = Appearance11
        Me.LeftButton.Size = New System.Drawing.Size(45, 45)
        Me.LeftButton.TabIndex = 86
        Me.LeftButton.Text = Nothing
        Me.LeftButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LeftButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'DocumentSearchForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionBarHeight = 30
        Me.ClientSize = New System.Drawing.Size(1005, 712)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormTpvBusquedaDocumentosSDO"
        Me.ShowInTaskbar = False
        Me.Text = "CONSULTA DE DOCUMENTOS SERVICIO A DOMICILIO"
        Me.PanelPpal.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        CType(Me.DocumentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SearchPanel.ResumeLayout(False)
        Me.SearchPanel.PerformLayout()
        Me.ButtonPanel.ResumeLayout(False)
        Me.FilterPanel.ResumeLayout(False)
        Me.DocumentDetailPanel.ResumeLayout(False)
        Me.SidePanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MoveDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MoveUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents SearchPanel As System.Windows.Forms.Panel
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SidePanel As System.Windows.Forms.Panel
    Friend WithEvents DocumentGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DocumentDetailPanel As System.Windows.Forms.Panel
    Friend WithEvents NifValueLabel As System.Windows.Forms.Label
    Friend WithEvents NifCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PostalCodeLabel As System.Windows.Forms.Label
    Friend WithEvents PostalCodeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents MobilePhoneLabel As System.Windows.Forms.Label
    Friend WithEvents MobilePhoneCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents LandlinePhoneLabel As System.Windows.Forms.Label
    Friend WithEvents LandlinePhoneCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TownLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents AddressCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ZoneCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NameCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents CodeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents OnScreenKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalCodeLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TerminalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents InitialTerminalNameLabel As System.Windows.Forms.Label
    Friend WithEvents ShiftCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents InitialShiftLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StreetLabel As System.Windows.Forms.Label
    Friend WithEvents ZoneLabel As System.Windows.Forms.Label
    Friend WithEvents StreetCodeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TotalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FilterPanel As System.Windows.Forms.Panel
    Friend WithEvents InitialDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LeftButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RightButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents SearchTerminalButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchShiftButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchDateButton As CapaUtil.TellaNoBotonClick
End Class
