<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RapportEnviosPdfForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RapportEnviosPDF", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaSistema")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Terminal")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Comercial")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Email_Origen")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Email_Destino")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Asunto")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fichero_Adjunto")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MsgErrorEnEnvio")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("idDocumento")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SearchTypeOptions = New CapaUtil.TellaNoEditorOption()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.FieldComboBox = New System.Windows.Forms.ComboBox()
        Me.ShipmentsGrid = New CapaUtil.TellaNoGrid()
        Me.ShipmentsBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportDataSet = New CapaDatos.DsRapportPDF()
        Me.TerminalsGroupBox = New System.Windows.Forms.GroupBox()
        Me.ClientSearchButtonTwo = New CapaUtil.TellaNoBotonClick()
        Me.ClientSearchButtonOne = New CapaUtil.TellaNoBotonClick()
        Me.TerminalSearchButtonTwo = New CapaUtil.TellaNoBotonClick()
        Me.TerminalSearchButtonOne = New CapaUtil.TellaNoBotonClick()
        Me.DateSearchButtonTwo = New CapaUtil.TellaNoBotonClick()
        Me.DateSearchButtonOne = New CapaUtil.TellaNoBotonClick()
        Me.InitialDateValue = New CapaUtil.TellaNoLabelFormat()
        Me.InitialDateCaption = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FinalDateValue = New CapaUtil.TellaNoLabelFormat()
        Me.InitialClientValue = New CapaUtil.TellaNoLabelFormat()
        Me.InitialClientCaption = New System.Windows.Forms.Label()
        Me.InitialTerminalValue = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FinalClientValue = New CapaUtil.TellaNoLabelFormat()
        Me.FinalClientCaption = New System.Windows.Forms.Label()
        Me.FinalTerminalValue = New CapaUtil.TellaNoLabelFormat()
        Me.FinalTerminalCaption = New System.Windows.Forms.Label()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LoadButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SearchTypeOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipmentsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipmentsBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TerminalsGroupBox.SuspendLayout()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.LoadButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 593)
        Me.PanelPie.Size = New System.Drawing.Size(988, 58)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 651)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.ShipmentsGrid)
        Me.UltraTabPageControl1.Controls.Add(Me.TerminalsGroupBox)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 27)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(975, 542)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TotalLabel)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.SearchTypeOptions)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.SearchTextBox)
        Me.GroupBox1.Controls.Add(Me.FieldComboBox)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 89)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(966, 88)
        Me.GroupBox1.TabIndex = 75
        Me.GroupBox1.TabStop = False
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(127, 39)
        Me.TotalLabel.Name = "lbl_total"
        Me.TotalLabel.Size = New System.Drawing.Size(84, 23)
        Me.TotalLabel.TabIndex = 67
        Me.TotalLabel.Text = "0"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalLabel.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TotalLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 19)
        Me.Label8.TabIndex = 66
        Me.Label8.Text = "Envíos Cargados"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(467, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 23)
        Me.Label2.TabIndex = 405
        Me.Label2.Text = "Texto a Buscar"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchTypeOptions
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.SearchTypeOptions.Appearance = Appearance1
        Me.SearchTypeOptions.BackColor = System.Drawing.Color.Transparent
        Me.SearchTypeOptions.BloquearEdicion = False
        Me.SearchTypeOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SearchTypeOptions.CheckedIndex = 0
        Me.SearchTypeOptions.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Que empiece por"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Que contenga"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Que acabe por"
        Me.SearchTypeOptions.Items.Add(ValueListItem1)
        Me.SearchTypeOptions.Items.Add(ValueListItem2)
        Me.SearchTypeOptions.Items.Add(ValueListItem3)
        Me.SearchTypeOptions.ItemSpacingVertical = 5
        Me.SearchTypeOptions.Location = New System.Drawing.Point(322, 17)
        Me.SearchTypeOptions.Name = "opt_tipobusqueda"
        Me.SearchTypeOptions.Size = New System.Drawing.Size(139, 59)
        Me.SearchTypeOptions.TabIndex = 400
        Me.SearchTypeOptions.Text = "Que empiece por"
        Me.SearchTypeOptions.ValueMember = "1"
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(467, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 23)
        Me.Label6.TabIndex = 404
        Me.Label6.Text = "Campo Búsqueda"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SearchTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextBox.Location = New System.Drawing.Point(599, 53)
        Me.SearchTextBox.Name = "txtBuscar"
        Me.SearchTextBox.Size = New System.Drawing.Size(361, 25)
        Me.SearchTextBox.TabIndex = 398
        '
        'FieldComboBox
        '
        Me.FieldComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FieldComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FieldComboBox.DropDownWidth = 300
        Me.FieldComboBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldComboBox.FormattingEnabled = True
        Me.FieldComboBox.Location = New System.Drawing.Point(600, 17)
        Me.FieldComboBox.Name = "cboClaves"
        Me.FieldComboBox.Size = New System.Drawing.Size(360, 26)
        Me.FieldComboBox.TabIndex = 401
        '
        'ShipmentsGrid
        '
        Me.ShipmentsGrid.ArribaAbajo = False
        Me.ShipmentsGrid.AsignarLayoutEdicion = False
        Me.ShipmentsGrid.AsignarLayoutLectura = True
        Me.ShipmentsGrid.BloquearEdicion = False
        Me.ShipmentsGrid.DataSource = Me.ShipmentsBinding
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 109
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 106
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 100
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 140
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 122
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 122
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Width = 122
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Width = 122
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        Me.ShipmentsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ShipmentsGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.ShipmentsGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.ShipmentsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.BackColor2 = System.Drawing.Color.SlateGray
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.ShipmentsGrid.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.ShipmentsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ShipmentsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.ShipmentsGrid.DisplayLayout.Override.RowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Me.ShipmentsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance6
        Me.ShipmentsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance7.BackColor = System.Drawing.Color.SlateGray
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Appearance7.ForeColor = System.Drawing.Color.White
        Me.ShipmentsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance7
        Me.ShipmentsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipmentsGrid.Location = New System.Drawing.Point(6, 183)
        Me.ShipmentsGrid.Name = "ug_envios"
        Me.ShipmentsGrid.Size = New System.Drawing.Size(964, 343)
        Me.ShipmentsGrid.TabIndex = 74
        '
        'ShipmentsBinding
        '
        Me.ShipmentsBinding.DataMember = "RapportEnviosPDF"
        Me.ShipmentsBinding.DataSource = Me.ReportDataSet
        '
        'ReportDataSet
        '
        Me.ReportDataSet.DataSetName = "DsRapportPDF"
        Me.ReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TerminalsGroupBox
        '
        Me.TerminalsGroupBox.BackColor = System.Drawing.Color.White
        Me.TerminalsGroupBox.Controls.Add(Me.ClientSearchButtonTwo)
        Me.TerminalsGroupBox.Controls.Add(Me.ClientSearchButtonOne)
        Me.TerminalsGroupBox.Controls.Add(Me.TerminalSearchButtonTwo)
        Me.TerminalsGroupBox.Controls.Add(Me.TerminalSearchButtonOne)
        Me.TerminalsGroupBox.Controls.Add(Me.DateSearchButtonTwo)
        Me.TerminalsGroupBox.Controls.Add(Me.DateSearchButtonOne)
        Me.TerminalsGroupBox.Controls.Add(Me.InitialDateValue)
        Me.TerminalsGroupBox.Controls.Add(Me.InitialDateCaption)
        Me.TerminalsGroupBox.Controls.Add(Me.Label5)
        Me.TerminalsGroupBox.Controls.Add(Me.FinalDateValue)
        Me.TerminalsGroupBox.Controls.Add(Me.InitialClientValue)
        Me.TerminalsGroupBox.Controls.Add(Me.InitialClientCaption)
        Me.TerminalsGroupBox.Controls.Add(Me.InitialTerminalValue)
        Me.TerminalsGroupBox.Controls.Add(Me.Label4)
        Me.TerminalsGroupBox.Controls.Add(Me.FinalClientValue)
        Me.TerminalsGroupBox.Controls.Add(Me.FinalClientCaption)
        Me.TerminalsGroupBox.Controls.Add(Me.FinalTerminalValue)
        Me.TerminalsGroupBox.Controls.Add(Me.FinalTerminalCaption)
        Me.TerminalsGroupBox.Location = New System.Drawing.Point(6, 3)
        Me.TerminalsGroupBox.Name = "gp_terminales"
        Me.TerminalsGroupBox.Size = New System.Drawing.Size(966, 87)
        Me.TerminalsGroupBox.TabIndex = 74
        Me.TerminalsGroupBox.TabStop = False
        '
        'ClientSearchButtonTwo
        '
        Me.ClientSearchButtonTwo.BackColor = System.Drawing.Color.Transparent
        Me.ClientSearchButtonTwo.CausesValidation = False
        Me.ClientSearchButtonTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSearchButtonTwo.Location = New System.Drawing.Point(833, 56)
        Me.ClientSearchButtonTwo.Name = "BuscarLoc2"
        Me.ClientSearchButtonTwo.Size = New System.Drawing.Size(47, 22)
        Me.ClientSearchButtonTwo.TabIndex = 470
        Me.ClientSearchButtonTwo.TabStop = False
        Me.ClientSearchButtonTwo.Text = ". . ."
        Me.ClientSearchButtonTwo.UseVisualStyleBackColor = False
        '
        'ClientSearchButtonOne
        '
        Me.ClientSearchButtonOne.BackColor = System.Drawing.Color.Transparent
        Me.ClientSearchButtonOne.CausesValidation = False
        Me.ClientSearchButtonOne.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSearchButtonOne.Location = New System.Drawing.Point(833, 17)
        Me.ClientSearchButtonOne.Name = "BuscarLoc1"
        Me.ClientSearchButtonOne.Size = New System.Drawing.Size(47, 22)
        Me.ClientSearchButtonOne.TabIndex = 469
        Me.ClientSearchButtonOne.TabStop = False
        Me.ClientSearchButtonOne.Text = ". . ."
        Me.ClientSearchButtonOne.UseVisualStyleBackColor = False
        '
        'TerminalSearchButtonTwo
        '
        Me.TerminalSearchButtonTwo.BackColor = System.Drawing.Color.Transparent
        Me.TerminalSearchButtonTwo.CausesValidation = False
        Me.TerminalSearchButtonTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalSearchButtonTwo.Location = New System.Drawing.Point(492, 56)
        Me.TerminalSearchButtonTwo.Name = "BuscarTerm2"
        Me.TerminalSearchButtonTwo.Size = New System.Drawing.Size(47, 22)
        Me.TerminalSearchButtonTwo.TabIndex = 468
        Me.TerminalSearchButtonTwo.TabStop = False
        Me.TerminalSearchButtonTwo.Text = ". . ."
        Me.TerminalSearchButtonTwo.UseVisualStyleBackColor = False
        '
        'TerminalSearchButtonOne
        '
        Me.TerminalSearchButtonOne.BackColor = System.Drawing.Color.Transparent
        Me.TerminalSearchButtonOne.CausesValidation = False
        Me.TerminalSearchButtonOne.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalSearchButtonOne.Location = New System.Drawing.Point(492, 17)
        Me.TerminalSearchButtonOne.Name = "BuscarTerm1"
        Me.TerminalSearchButtonOne.Size = New System.Drawing.Size(47, 22)
        Me.TerminalSearchButtonOne.TabIndex = 467
        Me.TerminalSearchButtonOne.TabStop = False
        Me.TerminalSearchButtonOne.Text = ". . ."
        Me.TerminalSearchButtonOne.UseVisualStyleBackColor = False
        '
        'DateSearchButtonTwo
        '
        Me.DateSearchButtonTwo.BackColor = System.Drawing.Color.Transparent
        Me.DateSearchButtonTwo.CausesValidation = False
        Me.DateSearchButtonTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateSearchButtonTwo.Location = New System.Drawing.Point(262, 56)
        Me.DateSearchButtonTwo.Name = "BuscarFec2"
        Me.DateSearchButtonTwo.Size = New System.Drawing.Size(47, 22)
        Me.DateSearchButtonTwo.TabIndex = 466
        Me.DateSearchButtonTwo.TabStop = False
        Me.DateSearchButtonTwo.Text = ". . ."
        Me.DateSearchButtonTwo.UseVisualStyleBackColor = False
        '
        'DateSearchButtonOne
        '
        Me.DateSearchButtonOne.BackColor = System.Drawing.Color.Transparent
        Me.DateSearchButtonOne.CausesValidation = False
        Me.DateSearchButtonOne.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateSearchButtonOne.Location = New System.Drawing.Point(262, 17)
        Me.DateSearchButtonOne.Name = "BuscarFec1"
        Me.DateSearchButtonOne.Size = New System.Drawing.Size(47, 22)
        Me.DateSearchButtonOne.TabIndex = 465
        Me.DateSearchButtonOne.TabStop = False
        Me.DateSearchButtonOne.Text = ". . ."
        Me.DateSearchButtonOne.UseVisualStyleBackColor = False
        '
        'InitialDateValue
        '
        Me.InitialDateValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialDateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialDateValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateValue.Location = New System.Drawing.Point(172, 16)
        Me.InitialDateValue.Name = "FechaInicial"
        Me.InitialDateValue.Size = New System.Drawing.Size(84, 23)
        Me.InitialDateValue.TabIndex = 70
        Me.InitialDateValue.Text = "99/99/9999"
        Me.InitialDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialDateValue.Value = "99/99/9999"
        Me.InitialDateValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialDateCaption
        '
        Me.InitialDateCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateCaption.Location = New System.Drawing.Point(87, 16)
        Me.InitialDateCaption.Name = "LblFecha"
        Me.InitialDateCaption.Size = New System.Drawing.Size(79, 23)
        Me.InitialDateCaption.TabIndex = 69
        Me.InitialDateCaption.Text = "Fecha Inicial"
        Me.InitialDateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(87, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 23)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "Fecha Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalDateValue
        '
        Me.FinalDateValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalDateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalDateValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateValue.Location = New System.Drawing.Point(172, 55)
        Me.FinalDateValue.Name = "FechaFinal"
        Me.FinalDateValue.Size = New System.Drawing.Size(84, 23)
        Me.FinalDateValue.TabIndex = 74
        Me.FinalDateValue.Text = "99/99/9999"
        Me.FinalDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalDateValue.Value = "99/99/9999"
        Me.FinalDateValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialClientValue
        '
        Me.InitialClientValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialClientValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialClientValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientValue.Location = New System.Drawing.Point(764, 16)
        Me.InitialClientValue.Name = "Cliente_ini"
        Me.InitialClientValue.Size = New System.Drawing.Size(63, 23)
        Me.InitialClientValue.TabIndex = 67
        Me.InitialClientValue.Text = "12345"
        Me.InitialClientValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialClientValue.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.InitialClientValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialClientCaption
        '
        Me.InitialClientCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialClientCaption.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientCaption.Location = New System.Drawing.Point(548, 16)
        Me.InitialClientCaption.Name = "lb_cliente_ini"
        Me.InitialClientCaption.Size = New System.Drawing.Size(210, 23)
        Me.InitialClientCaption.TabIndex = 66
        Me.InitialClientCaption.Text = "Cliente Inicial"
        Me.InitialClientCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialTerminalValue
        '
        Me.InitialTerminalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialTerminalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialTerminalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTerminalValue.Location = New System.Drawing.Point(422, 16)
        Me.InitialTerminalValue.Name = "TermInicial"
        Me.InitialTerminalValue.Size = New System.Drawing.Size(64, 23)
        Me.InitialTerminalValue.TabIndex = 59
        Me.InitialTerminalValue.Text = "12345"
        Me.InitialTerminalValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialTerminalValue.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.InitialTerminalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(322, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 23)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "Terminal Inicial"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalClientValue
        '
        Me.FinalClientValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalClientValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalClientValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientValue.Location = New System.Drawing.Point(764, 55)
        Me.FinalClientValue.Name = "Cliente_fin"
        Me.FinalClientValue.Size = New System.Drawing.Size(64, 23)
        Me.FinalClientValue.TabIndex = 62
        Me.FinalClientValue.Text = "12345"
        Me.FinalClientValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalClientValue.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.FinalClientValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'FinalClientCaption
        '
        Me.FinalClientCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalClientCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientCaption.Location = New System.Drawing.Point(548, 55)
        Me.FinalClientCaption.Name = "lb_cliente_fin"
        Me.FinalClientCaption.Size = New System.Drawing.Size(210, 23)
        Me.FinalClientCaption.TabIndex = 61
        Me.FinalClientCaption.Text = "Cliente Final"
        Me.FinalClientCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalTerminalValue
        '
        Me.FinalTerminalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalTerminalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalTerminalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTerminalValue.Location = New System.Drawing.Point(423, 55)
        Me.FinalTerminalValue.Name = "TermFinal"
        Me.FinalTerminalValue.Size = New System.Drawing.Size(63, 23)
        Me.FinalTerminalValue.TabIndex = 54
        Me.FinalTerminalValue.Text = "12345"
        Me.FinalTerminalValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalTerminalValue.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.FinalTerminalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'FinalTerminalCaption
        '
        Me.FinalTerminalCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalTerminalCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTerminalCaption.Location = New System.Drawing.Point(322, 55)
        Me.FinalTerminalCaption.Name = "LblTerminal"
        Me.FinalTerminalCaption.Size = New System.Drawing.Size(94, 23)
        Me.FinalTerminalCaption.TabIndex = 53
        Me.FinalTerminalCaption.Text = "Terminal Final"
        Me.FinalTerminalCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MainTabs
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance8
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance9.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.ClientAreaAppearance = Appearance10
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(5, 9)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(979, 572)
        Me.MainTabs.TabIndex = 76
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        UltraTab1.Appearance = Appearance11
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "General"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(975, 542)
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance12
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(710, 15)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance12
        Me.HelpButton.Size = New System.Drawing.Size(125, 30)
        Me.HelpButton.TabIndex = 101
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance13
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(841, 15)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance13
        Me.ExitButton.Size = New System.Drawing.Size(125, 30)
        Me.ExitButton.TabIndex = 102
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'LoadButton
        '
        Me.LoadButton.Appearance = Appearance14
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.ConHover = True
        Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.LoadButton.Image = Nothing
        Me.LoadButton.Location = New System.Drawing.Point(26, 15)
        Me.LoadButton.Name = "btn_cargar"
        Me.LoadButton.PressedAppearance = Appearance14
        Me.LoadButton.Size = New System.Drawing.Size(125, 30)
        Me.LoadButton.TabIndex = 103
        Me.LoadButton.Text = "Cargar"
        Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'RapportEnviosPdfForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 651)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormRapportEnviosPDF"
        Me.ShowInTaskbar = False
        Me.Text = "RAPPORT DE ENVÍOS DOCUMENTOS PDF"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SearchTypeOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipmentsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipmentsBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TerminalsGroupBox.ResumeLayout(False)
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TerminalsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents InitialTerminalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FinalTerminalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FinalTerminalCaption As System.Windows.Forms.Label
    Friend WithEvents InitialClientValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialClientCaption As System.Windows.Forms.Label
    Friend WithEvents FinalClientValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FinalClientCaption As System.Windows.Forms.Label
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ShipmentsBinding As System.Windows.Forms.BindingSource
    Friend WithEvents ReportDataSet As CapaDatos.DsRapportPDF
    Friend WithEvents InitialDateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialDateCaption As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FinalDateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ShipmentsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SearchTypeOptions As CapaUtil.TellaNoEditorOption
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DateSearchButtonTwo As CapaUtil.TellaNoBotonClick
    Friend WithEvents DateSearchButtonOne As CapaUtil.TellaNoBotonClick
    Friend WithEvents TerminalSearchButtonTwo As CapaUtil.TellaNoBotonClick
    Friend WithEvents TerminalSearchButtonOne As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClientSearchButtonTwo As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClientSearchButtonOne As CapaUtil.TellaNoBotonClick
End Class
