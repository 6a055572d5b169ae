<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TerminalReceptionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RapportTEC", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_recepcion")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Sistema")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Terminal")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Local")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Datos")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ventas")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Compras")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inventarios")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pedidos")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fabricacion")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ReportStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.LoadingStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LocalDateGroupBox = New System.Windows.Forms.GroupBox()
        Me.FinalLocalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.DateOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.InitialLocalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialLocalNameLabel = New System.Windows.Forms.Label()
        Me.InitialLocalCodeValue = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FinalLocalNameLabel = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FinalLocalCodeValue = New CapaUtil.TellaNoLabelFormat()
        Me.TerminalsGroupBox = New System.Windows.Forms.GroupBox()
        Me.FinalTerminalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialTerminalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialTerminalNameLabel = New System.Windows.Forms.Label()
        Me.InitialTerminalCodeValue = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FinalTerminalNameLabel = New System.Windows.Forms.Label()
        Me.FinalTerminalCodeValue = New CapaUtil.TellaNoLabelFormat()
        Me.LblTerminal = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FechaInicial = New CapaUtil.TellaNoLabelFormat()
        Me.FechaInicialLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FechaFinalValue = New CapaUtil.TellaNoLabelFormat()
        Me.FechaFinalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.FechaInicialSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.ReportGrid = New CapaUtil.TellaNoGrid()
        Me.ReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportDataSet = New CapaDatos_Comunicaciones.DsRapportTEC()
        Me.LoadButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ReportTabControl = New CapaUtil.TellaNoPestanya()
        Me.BottomToolPanel = New System.Windows.Forms.ToolStripPanel()
        Me.TopToolPanel = New System.Windows.Forms.ToolStripPanel()
        Me.RightToolPanel = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolPanel = New System.Windows.Forms.ToolStripPanel()
        Me.ContentToolPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.ReportStatusStrip.SuspendLayout()
        Me.LocalDateGroupBox.SuspendLayout()
        CType(Me.DateOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TerminalsGroupBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReportTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.LoadButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.DeleteButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 629)
        Me.PanelPie.Size = New System.Drawing.Size(841, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ReportTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(841, 698)
        Me.PanelPpal.Controls.SetChildIndex(Me.ReportTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.ReportStatusStrip)
        Me.UltraTabPageControl1.Controls.Add(Me.LocalDateGroupBox)
        Me.UltraTabPageControl1.Controls.Add(Me.TerminalsGroupBox)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.ReportGrid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 27)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(819, 579)
        '
        'ReportStatusStrip
        '
        Me.ReportStatusStrip.BackColor = System.Drawing.SystemColors.Control
        Me.ReportStatusStrip.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadingStatusLabel})
        Me.ReportStatusStrip.Location = New System.Drawing.Point(0, 553)
        Me.ReportStatusStrip.Name = "StatusStrip1"
        Me.ReportStatusStrip.Size = New System.Drawing.Size(819, 26)
        Me.ReportStatusStrip.TabIndex = 77
        Me.ReportStatusStrip.Text = "StatusStrip1"
        '
        'LoadingStatusLabel
        '
        Me.LoadingStatusLabel.AutoToolTip = True
        Me.LoadingStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.LoadingStatusLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LoadingStatusLabel.Name = "ToolStripStatusLabelCargar"
        Me.LoadingStatusLabel.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.LoadingStatusLabel.Size = New System.Drawing.Size(91, 21)
        Me.LoadingStatusLabel.Text = "Cargando ..."
        '
        'LocalDateGroupBox
        '
        Me.LocalDateGroupBox.BackColor = System.Drawing.Color.White
        Me.LocalDateGroupBox.Controls.Add(Me.FinalLocalSearchButton)
        Me.LocalDateGroupBox.Controls.Add(Me.DateOptionSet)
        Me.LocalDateGroupBox.Controls.Add(Me.InitialLocalSearchButton)
        Me.LocalDateGroupBox.Controls.Add(Me.InitialLocalNameLabel)
        Me.LocalDateGroupBox.Controls.Add(Me.InitialLocalCodeValue)
        Me.LocalDateGroupBox.Controls.Add(Me.Label3)
        Me.LocalDateGroupBox.Controls.Add(Me.FinalLocalNameLabel)
        Me.LocalDateGroupBox.Controls.Add(Me.Label7)
        Me.LocalDateGroupBox.Controls.Add(Me.FinalLocalCodeValue)
        Me.LocalDateGroupBox.Location = New System.Drawing.Point(17, 109)
        Me.LocalDateGroupBox.Name = "GroupBoxLocalTipoFecha"
        Me.LocalDateGroupBox.Size = New System.Drawing.Size(785, 95)
        Me.LocalDateGroupBox.TabIndex = 76
        Me.LocalDateGroupBox.TabStop = False
        '
        'FinalLocalSearchButton
        '
        Me.FinalLocalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalLocalSearchButton.CausesValidation = False
        Me.FinalLocalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalLocalSearchButton.Location = New System.Drawing.Point(435, 57)
        Me.FinalLocalSearchButton.Name = "BuscarLoc2"
        Me.FinalLocalSearchButton.Size = New System.Drawing.Size(40, 22)
        Me.FinalLocalSearchButton.TabIndex = 65
        Me.FinalLocalSearchButton.TabStop = False
        Me.FinalLocalSearchButton.Tag = "2"
        Me.FinalLocalSearchButton.Text = ". . ."
        Me.FinalLocalSearchButton.UseVisualStyleBackColor = True
        '
        'DateOptionSet
        '
        Me.DateOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.DateOptionSet.CheckedIndex = 0
        Appearance37.FontData.BoldAsString = "True"
        Appearance37.FontData.Name = "Arial"
        Appearance37.FontData.SizeInPoints = 9.0!
        Me.DateOptionSet.ItemAppearance = Appearance37
        ValueListItem1.DataValue = "Default Item"
        ValueListItem1.DisplayText = "Fecha de Recepción"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Fecha de los Datos"
        Me.DateOptionSet.Items.Add(ValueListItem1)
        Me.DateOptionSet.Items.Add(ValueListItem2)
        Me.DateOptionSet.ItemSpacingVertical = 7
        Me.DateOptionSet.Location = New System.Drawing.Point(10, 19)
        Me.DateOptionSet.Name = "uopt_fechas"
        Me.DateOptionSet.Size = New System.Drawing.Size(220, 62)
        Me.DateOptionSet.TabIndex = 68
        Me.DateOptionSet.Text = "Fecha de Recepción"
        '
        'InitialLocalSearchButton
        '
        Me.InitialLocalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialLocalSearchButton.CausesValidation = False
        Me.InitialLocalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialLocalSearchButton.Location = New System.Drawing.Point(435, 22)
        Me.InitialLocalSearchButton.Name = "BuscarLoc1"
        Me.InitialLocalSearchButton.Size = New System.Drawing.Size(40, 23)
        Me.InitialLocalSearchButton.TabIndex = 64
        Me.InitialLocalSearchButton.TabStop = False
        Me.InitialLocalSearchButton.Tag = "1"
        Me.InitialLocalSearchButton.Text = ". . ."
        Me.InitialLocalSearchButton.UseVisualStyleBackColor = True
        '
        'InitialLocalNameLabel
        '
        Me.InitialLocalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialLocalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialLocalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialLocalNameLabel.Location = New System.Drawing.Point(481, 22)
        Me.InitialLocalNameLabel.Name = "NomLocIni"
        Me.InitialLocalNameLabel.Size = New System.Drawing.Size(292, 23)
        Me.InitialLocalNameLabel.TabIndex = 68
        Me.InitialLocalNameLabel.Text = "12345"
        Me.InitialLocalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InitialLocalCodeValue
        '
        Me.InitialLocalCodeValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialLocalCodeValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialLocalCodeValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialLocalCodeValue.Location = New System.Drawing.Point(371, 22)
        Me.InitialLocalCodeValue.Name = "LocIni"
        Me.InitialLocalCodeValue.Size = New System.Drawing.Size(57, 23)
        Me.InitialLocalCodeValue.TabIndex = 67
        Me.InitialLocalCodeValue.Text = "12345"
        Me.InitialLocalCodeValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialLocalCodeValue.Value = CType(12345.0R, Decimal)
        Me.InitialLocalCodeValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(253, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 23)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Local Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalLocalNameLabel
        '
        Me.FinalLocalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalLocalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalLocalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalLocalNameLabel.Location = New System.Drawing.Point(481, 57)
        Me.FinalLocalNameLabel.Name = "NomLocFin"
        Me.FinalLocalNameLabel.Size = New System.Drawing.Size(292, 23)
        Me.FinalLocalNameLabel.TabIndex = 63
        Me.FinalLocalNameLabel.Text = "12345"
        Me.FinalLocalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(253, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 23)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Local Final"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalLocalCodeValue
        '
        Me.FinalLocalCodeValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalLocalCodeValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalLocalCodeValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalLocalCodeValue.Location = New System.Drawing.Point(371, 57)
        Me.FinalLocalCodeValue.Name = "LocFin"
        Me.FinalLocalCodeValue.Size = New System.Drawing.Size(57, 23)
        Me.FinalLocalCodeValue.TabIndex = 62
        Me.FinalLocalCodeValue.Text = "12345"
        Me.FinalLocalCodeValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalLocalCodeValue.Value = CType(12345.0R, Decimal)
        Me.FinalLocalCodeValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'TerminalsGroupBox
        '
        Me.TerminalsGroupBox.BackColor = System.Drawing.Color.White
        Me.TerminalsGroupBox.Controls.Add(Me.FinalTerminalSearchButton)
        Me.TerminalsGroupBox.Controls.Add(Me.InitialTerminalSearchButton)
        Me.TerminalsGroupBox.Controls.Add(Me.InitialTerminalNameLabel)
        Me.TerminalsGroupBox.Controls.Add(Me.InitialTerminalCodeValue)
        Me.TerminalsGroupBox.Controls.Add(Me.Label4)
        Me.TerminalsGroupBox.Controls.Add(Me.FinalTerminalNameLabel)
        Me.TerminalsGroupBox.Controls.Add(Me.FinalTerminalCodeValue)
        Me.TerminalsGroupBox.Controls.Add(Me.LblTerminal)
        Me.TerminalsGroupBox.Location = New System.Drawing.Point(259, 13)
        Me.TerminalsGroupBox.Name = "gp_terminales"
        Me.TerminalsGroupBox.Size = New System.Drawing.Size(543, 91)
        Me.TerminalsGroupBox.TabIndex = 74
        Me.TerminalsGroupBox.TabStop = False
        '
        'FinalTerminalSearchButton
        '
        Me.FinalTerminalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalTerminalSearchButton.CausesValidation = False
        Me.FinalTerminalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTerminalSearchButton.Location = New System.Drawing.Point(193, 59)
        Me.FinalTerminalSearchButton.Name = "BuscarTerm2"
        Me.FinalTerminalSearchButton.Size = New System.Drawing.Size(40, 23)
        Me.FinalTerminalSearchButton.TabIndex = 57
        Me.FinalTerminalSearchButton.TabStop = False
        Me.FinalTerminalSearchButton.Tag = "2"
        Me.FinalTerminalSearchButton.Text = ". . ."
        Me.FinalTerminalSearchButton.UseVisualStyleBackColor = True
        '
        'InitialTerminalSearchButton
        '
        Me.InitialTerminalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialTerminalSearchButton.CausesValidation = False
        Me.InitialTerminalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTerminalSearchButton.Location = New System.Drawing.Point(193, 20)
        Me.InitialTerminalSearchButton.Name = "BuscarTerm1"
        Me.InitialTerminalSearchButton.Size = New System.Drawing.Size(40, 23)
        Me.InitialTerminalSearchButton.TabIndex = 56
        Me.InitialTerminalSearchButton.TabStop = False
        Me.InitialTerminalSearchButton.Tag = "1"
        Me.InitialTerminalSearchButton.Text = ". . ."
        Me.InitialTerminalSearchButton.UseVisualStyleBackColor = True
        '
        'InitialTerminalNameLabel
        '
        Me.InitialTerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialTerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialTerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTerminalNameLabel.Location = New System.Drawing.Point(239, 19)
        Me.InitialTerminalNameLabel.Name = "NomTerminalInicial"
        Me.InitialTerminalNameLabel.Size = New System.Drawing.Size(292, 23)
        Me.InitialTerminalNameLabel.TabIndex = 60
        Me.InitialTerminalNameLabel.Text = "12345"
        Me.InitialTerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InitialTerminalCodeValue
        '
        Me.InitialTerminalCodeValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialTerminalCodeValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialTerminalCodeValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTerminalCodeValue.Location = New System.Drawing.Point(129, 20)
        Me.InitialTerminalCodeValue.Name = "TermInicial"
        Me.InitialTerminalCodeValue.Size = New System.Drawing.Size(58, 23)
        Me.InitialTerminalCodeValue.TabIndex = 59
        Me.InitialTerminalCodeValue.Text = "12345"
        Me.InitialTerminalCodeValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialTerminalCodeValue.Value = CType(12345.0R, Decimal)
        Me.InitialTerminalCodeValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 23)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "Terminal Inicial"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalTerminalNameLabel
        '
        Me.FinalTerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalTerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalTerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTerminalNameLabel.Location = New System.Drawing.Point(239, 59)
        Me.FinalTerminalNameLabel.Name = "NomTerminalFinal"
        Me.FinalTerminalNameLabel.Size = New System.Drawing.Size(292, 23)
        Me.FinalTerminalNameLabel.TabIndex = 55
        Me.FinalTerminalNameLabel.Text = "12345"
        Me.FinalTerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FinalTerminalCodeValue
        '
        Me.FinalTerminalCodeValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalTerminalCodeValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalTerminalCodeValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTerminalCodeValue.Location = New System.Drawing.Point(130, 59)
        Me.FinalTerminalCodeValue.Name = "TermFinal"
        Me.FinalTerminalCodeValue.Size = New System.Drawing.Size(57, 23)
        Me.FinalTerminalCodeValue.TabIndex = 54
        Me.FinalTerminalCodeValue.Text = "12345"
        Me.FinalTerminalCodeValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalTerminalCodeValue.Value = CType(12345.0R, Decimal)
        Me.FinalTerminalCodeValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblTerminal
        '
        Me.LblTerminal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTerminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTerminal.Location = New System.Drawing.Point(11, 58)
        Me.LblTerminal.Name = "LblTerminal"
        Me.LblTerminal.Size = New System.Drawing.Size(113, 23)
        Me.LblTerminal.TabIndex = 53
        Me.LblTerminal.Text = "Terminal Final"
        Me.LblTerminal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.FechaInicial)
        Me.GroupBox1.Controls.Add(Me.FechaInicialLabel)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.FechaFinalValue)
        Me.GroupBox1.Controls.Add(Me.FechaFinalSearchButton)
        Me.GroupBox1.Controls.Add(Me.FechaInicialSearchButton)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 90)
        Me.GroupBox1.TabIndex = 68
        Me.GroupBox1.TabStop = False
        '
        'FechaInicial
        '
        Me.FechaInicial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(93, 20)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(84, 23)
        Me.FechaInicial.TabIndex = 63
        Me.FechaInicial.Text = "99/99/9999"
        Me.FechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaInicial.Value = "99/99/9999"
        Me.FechaInicial.VerFechaLimite = New Date(CType(0, Long))
        '
        'FechaInicialLabel
        '
        Me.FechaInicialLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaInicialLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicialLabel.Location = New System.Drawing.Point(8, 20)
        Me.FechaInicialLabel.Name = "LblFecha"
        Me.FechaInicialLabel.Size = New System.Drawing.Size(79, 23)
        Me.FechaInicialLabel.TabIndex = 62
        Me.FechaInicialLabel.Text = "Fecha Inicial"
        Me.FechaInicialLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 23)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "Fecha Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FechaFinalValue
        '
        Me.FechaFinalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaFinalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaFinalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaFinalValue.Location = New System.Drawing.Point(92, 58)
        Me.FechaFinalValue.Name = "FechaFinal"
        Me.FechaFinalValue.Size = New System.Drawing.Size(84, 23)
        Me.FechaFinalValue.TabIndex = 67
        Me.FechaFinalValue.Text = "99/99/9999"
        Me.FechaFinalValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaFinalValue.Value = "99/99/9999"
        Me.FechaFinalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'FechaFinalSearchButton
        '
        Me.FechaFinalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FechaFinalSearchButton.CausesValidation = False
        Me.FechaFinalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaFinalSearchButton.Location = New System.Drawing.Point(182, 58)
        Me.FechaFinalSearchButton.Name = "BuscarFec2"
        Me.FechaFinalSearchButton.Size = New System.Drawing.Size(46, 23)
        Me.FechaFinalSearchButton.TabIndex = 65
        Me.FechaFinalSearchButton.TabStop = False
        Me.FechaFinalSearchButton.Tag = "2"
        Me.FechaFinalSearchButton.Text = ". . ."
        Me.FechaFinalSearchButton.UseVisualStyleBackColor = True
        '
        'FechaInicialSearchButton
        '
        Me.FechaInicialSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FechaInicialSearchButton.CausesValidation = False
        Me.FechaInicialSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicialSearchButton.Location = New System.Drawing.Point(183, 20)
        Me.FechaInicialSearchButton.Name = "BuscarFec1"
        Me.FechaInicialSearchButton.Size = New System.Drawing.Size(46, 23)
        Me.FechaInicialSearchButton.TabIndex = 64
        Me.FechaInicialSearchButton.TabStop = False
        Me.FechaInicialSearchButton.Tag = "1"
        Me.FechaInicialSearchButton.Text = ". . ."
        Me.FechaInicialSearchButton.UseVisualStyleBackColor = True
        '
        'ReportGrid
        '
        Me.ReportGrid.ArribaAbajo = False
        Me.ReportGrid.AsignarLayoutEdicion = True
        Me.ReportGrid.AsignarLayoutLectura = False
        Me.ReportGrid.BloquearEdicion = False
        Me.ReportGrid.DataSource = Me.ReportBindingSource
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ReportGrid.DisplayLayout.Appearance = Appearance39
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.Caption = "Fecha Sistema"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.Caption = "Terminal"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.Caption = "Local"
        UltraGridColumn4.Header.VisiblePosition = 10
        UltraGridColumn5.Header.Caption = "Fecha Datos"
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn9.Header.VisiblePosition = 7
        UltraGridColumn10.Header.Caption = "Pedidos a Central"
        UltraGridColumn10.Header.VisiblePosition = 8
        UltraGridColumn11.Header.VisiblePosition = 9
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        Me.ReportGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ReportGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ReportGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance33.ForeColor = System.Drawing.Color.Black
        Me.ReportGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance33
        Appearance32.BackColor = System.Drawing.Color.White
        Appearance32.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ReportGrid.DisplayLayout.Override.FixedRowAppearance = Appearance32
        Appearance35.BackColor = System.Drawing.Color.White
        Appearance35.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance35.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ReportGrid.DisplayLayout.Override.HeaderAppearance = Appearance35
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ReportGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance34
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ReportGrid.DisplayLayout.Override.RowAppearance = Appearance31
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ReportGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance30
        Appearance29.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance29
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance28
        Me.ReportGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.ReportGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportGrid.Location = New System.Drawing.Point(17, 210)
        Me.ReportGrid.Name = "ug_RapportTEC"
        Me.ReportGrid.Size = New System.Drawing.Size(785, 342)
        Me.ReportGrid.TabIndex = 75
        '
        'ReportBindingSource
        '
        Me.ReportBindingSource.DataMember = "RapportTEC"
        Me.ReportBindingSource.DataSource = Me.ReportDataSet
        '
        'ReportDataSet
        '
        Me.ReportDataSet.DataSetName = "DsRapportTEC"
        Me.ReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LoadButton
        '
        Me.LoadButton.Appearance = Appearance25
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.ConHover = True
        Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.LoadButton.Image = Nothing
        Me.LoadButton.Location = New System.Drawing.Point(687, 15)
        Me.LoadButton.Name = "btn_cargar"
        Me.LoadButton.PressedAppearance = Appearance25
        Me.LoadButton.Size = New System.Drawing.Size(125, 37)
        Me.LoadButton.TabIndex = 14
        Me.LoadButton.Text = "CARGAR"
        Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DeleteButton
        '
        Me.DeleteButton.Appearance = Appearance26
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.ConHover = True
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.DeleteButton.Image = Nothing
        Me.DeleteButton.Location = New System.Drawing.Point(467, 15)
        Me.DeleteButton.Name = "btn_borrar"
        Me.DeleteButton.PressedAppearance = Appearance26
        Me.DeleteButton.Size = New System.Drawing.Size(125, 37)
        Me.DeleteButton.TabIndex = 13
        Me.DeleteButton.Text = "BORRAR"
        Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance21
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(247, 15)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance21
        Me.HelpButton.Size = New System.Drawing.Size(125, 37)
        Me.HelpButton.TabIndex = 12
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance22
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(27, 15)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance22
        Me.ExitButton.Size = New System.Drawing.Size(125, 37)
        Me.ExitButton.TabIndex = 11
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(819, 579)
        '
        'ReportTabControl
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Me.ReportTabControl.ActiveTabAppearance = Appearance20
        Me.ReportTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance23.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ReportTabControl.Appearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ReportTabControl.ClientAreaAppearance = Appearance24
        Me.ReportTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.ReportTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.ReportTabControl.Location = New System.Drawing.Point(10, 10)
        Me.ReportTabControl.Name = "TellaNoPestanya1"
        Me.ReportTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.ReportTabControl.Size = New System.Drawing.Size(823, 609)
        Me.ReportTabControl.TabIndex = 76
        Appearance36.FontData.Name = "Arial"
        Appearance36.FontData.SizeInPoints = 9.0!
        UltraTab1.Appearance = Appearance36
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "General"
        Me.ReportTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.ReportTabControl.TabStop = False
        Me.ReportTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'BottomToolPanel
        '
        Me.BottomToolPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolPanel.Name = "BottomToolStripPanel"
        Me.BottomToolPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolPanel
        '
        Me.TopToolPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolPanel.Name = "TopToolStripPanel"
        Me.TopToolPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolPanel
        '
        Me.RightToolPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolPanel.Name = "RightToolStripPanel"
        Me.RightToolPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolPanel
        '
        Me.LeftToolPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolPanel.Name = "LeftToolStripPanel"
        Me.LeftToolPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentToolPanel
        '
        Me.ContentToolPanel.Size = New System.Drawing.Size(150, 150)
        '
        'TerminalReceptionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(841, 698)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormRapportTEC"
        Me.ShowInTaskbar = False
        Me.Text = "RAPPORT DE RECEPCIÓN DE TERMINAL EN CENTRAL"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        Me.ReportStatusStrip.ResumeLayout(False)
        Me.ReportStatusStrip.PerformLayout()
        Me.LocalDateGroupBox.ResumeLayout(False)
        CType(Me.DateOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TerminalsGroupBox.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReportTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FechaFinalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FechaInicialSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FechaFinalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FechaInicial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FechaInicialLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TerminalsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DateOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents FinalTerminalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialTerminalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialTerminalNameLabel As System.Windows.Forms.Label
    Friend WithEvents InitialTerminalCodeValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FinalTerminalNameLabel As System.Windows.Forms.Label
    Friend WithEvents FinalTerminalCodeValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LblTerminal As System.Windows.Forms.Label
    Friend WithEvents FinalLocalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialLocalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialLocalNameLabel As System.Windows.Forms.Label
    Friend WithEvents InitialLocalCodeValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FinalLocalNameLabel As System.Windows.Forms.Label
    Friend WithEvents FinalLocalCodeValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ReportGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportDataSet As CapaDatos_Comunicaciones.DsRapportTEC
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents ReportTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents LocalDateGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ReportStatusStrip As StatusStrip
    Friend WithEvents LoadingStatusLabel As ToolStripStatusLabel
    Friend WithEvents BottomToolPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentToolPanel As System.Windows.Forms.ToolStripContentPanel

End Class
