<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LotTrackingForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTFiltroD1_FechaFinal As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTFiltroD1_FechaInicial As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTLotesSeguimiento", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Concepto", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Original")
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LoadButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.WarehouseCodeEditor = New CapaUtil.TellaNoEditorCodigo()
        Me.WarehouseOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.EndDatePicker = New CapaUtil.TellaNoEditorFecha()
        Me.StartDatePicker = New CapaUtil.TellaNoEditorFecha()
        Me.LotCodeEditor = New CapaUtil.TellaNoEditorCodigo()
        Me.ArticleCodeEditor = New CapaUtil.TellaNoEditorCodigo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TraceabilityDataSet = New CapaDatos_Stocks.DSTrazabilidad()
        Me.TraceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UG = New CapaUtil.TellaNoGrid()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.WarehouseCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDatePicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDatePicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LotCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TraceabilityDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TraceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.ClearButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 462)
        Me.PanelPie.Size = New System.Drawing.Size(891, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(891, 531)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LoadButton)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.WarehouseCodeEditor)
        Me.GroupBox1.Controls.Add(Me.WarehouseOptionSet)
        Me.GroupBox1.Controls.Add(Me.EndDatePicker)
        Me.GroupBox1.Controls.Add(Me.StartDatePicker)
        Me.GroupBox1.Controls.Add(Me.LotCodeEditor)
        Me.GroupBox1.Controls.Add(Me.ArticleCodeEditor)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(864, 94)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Image = Nothing
        Me.LoadButton.Location = New System.Drawing.Point(695, 54)
        Me.LoadButton.Name = "btnCargar"
        Me.LoadButton.Size = New System.Drawing.Size(122, 27)
        Me.LoadButton.TabIndex = 10
        Me.LoadButton.Text = "CARGAR"
        Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(306, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Fecha Final"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(306, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Fecha Inicial"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(47, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Lote"
        '
        'WarehouseCodeEditor
        '
        Me.WarehouseCodeEditor.Cfg06_VerCombo = False
        Me.WarehouseCodeEditor.Cfg07_VerBuscador = True
        Me.WarehouseCodeEditor.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.WarehouseCodeEditor.DisplayLayout.Appearance = Appearance2
        Me.WarehouseCodeEditor.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.WarehouseCodeEditor.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.WarehouseCodeEditor.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.WarehouseCodeEditor.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance4
        Me.WarehouseCodeEditor.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.WarehouseCodeEditor.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.WarehouseCodeEditor.DisplayLayout.MaxColScrollRegions = 1
        Me.WarehouseCodeEditor.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WarehouseCodeEditor.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.WarehouseCodeEditor.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.WarehouseCodeEditor.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.WarehouseCodeEditor.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Me.WarehouseCodeEditor.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.WarehouseCodeEditor.DisplayLayout.Override.CellAppearance = Appearance9
        Me.WarehouseCodeEditor.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.WarehouseCodeEditor.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.WarehouseCodeEditor.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Left
        Me.WarehouseCodeEditor.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.WarehouseCodeEditor.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.WarehouseCodeEditor.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Me.WarehouseCodeEditor.DisplayLayout.Override.RowAppearance = Appearance12
        Me.WarehouseCodeEditor.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.WarehouseCodeEditor.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.WarehouseCodeEditor.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.WarehouseCodeEditor.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.WarehouseCodeEditor.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.WarehouseCodeEditor.DisplayMember = ""
        Me.WarehouseCodeEditor.Location = New System.Drawing.Point(695, 19)
        Me.WarehouseCodeEditor.Name = "txtAlmacen"
        Me.WarehouseCodeEditor.Size = New System.Drawing.Size(122, 22)
        Me.WarehouseCodeEditor.TabIndex = 6
        Me.WarehouseCodeEditor.ValueMember = ""
        '
        'WarehouseOptionSet
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Me.WarehouseOptionSet.Appearance = Appearance14
        Me.WarehouseOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.WarehouseOptionSet.BloquearEdicion = False
        Me.WarehouseOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.WarehouseOptionSet.ItemAppearance = Appearance15
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance16
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Un Almacén"
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance17
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Todos"
        Me.WarehouseOptionSet.Items.Add(ValueListItem1)
        Me.WarehouseOptionSet.Items.Add(ValueListItem2)
        Me.WarehouseOptionSet.ItemSpacingVertical = 10
        Me.WarehouseOptionSet.Location = New System.Drawing.Point(551, 24)
        Me.WarehouseOptionSet.Name = "optAlmacen"
        Me.WarehouseOptionSet.Size = New System.Drawing.Size(109, 50)
        Me.WarehouseOptionSet.TabIndex = 5
        '
        'EndDatePicker
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorDisabled = System.Drawing.Color.White
        Me.EndDatePicker.Appearance = Appearance18
        Me.EndDatePicker.DataFilter = UltraTFiltroD1_FechaFinal
        Me.EndDatePicker.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndDatePicker.Location = New System.Drawing.Point(407, 56)
        Me.EndDatePicker.Name = "dtpFechaFinal"
        Me.EndDatePicker.Size = New System.Drawing.Size(100, 22)
        Me.EndDatePicker.TabIndex = 4
        '
        'StartDatePicker
        '
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColorDisabled = System.Drawing.Color.White
        Me.StartDatePicker.Appearance = Appearance19
        Me.StartDatePicker.DataFilter = UltraTFiltroD1_FechaInicial
        Me.StartDatePicker.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.StartDatePicker.Location = New System.Drawing.Point(407, 19)
        Me.StartDatePicker.Name = "dtpFechaInicial"
        Me.StartDatePicker.Size = New System.Drawing.Size(100, 22)
        Me.StartDatePicker.TabIndex = 3
        '
        'LotCodeEditor
        '
        Me.LotCodeEditor.Cfg01_TipoBuscador = CapaUtil.TellaNoEditorCodigo.enumTipoBuscadorCodigo.Numerico
        Me.LotCodeEditor.Cfg06_VerCombo = False
        Me.LotCodeEditor.Cfg07_VerBuscador = True
        Me.LotCodeEditor.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.LotCodeEditor.DisplayLayout.Appearance = Appearance20
        Me.LotCodeEditor.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.LotCodeEditor.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance21.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.LotCodeEditor.DisplayLayout.GroupByBox.Appearance = Appearance21
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LotCodeEditor.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance22
        Me.LotCodeEditor.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance23.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance23.BackColor2 = System.Drawing.SystemColors.Control
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LotCodeEditor.DisplayLayout.GroupByBox.PromptAppearance = Appearance23
        Me.LotCodeEditor.DisplayLayout.MaxColScrollRegions = 1
        Me.LotCodeEditor.DisplayLayout.MaxRowScrollRegions = 1
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LotCodeEditor.DisplayLayout.Override.ActiveCellAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.SystemColors.Highlight
        Appearance25.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.LotCodeEditor.DisplayLayout.Override.ActiveRowAppearance = Appearance25
        Me.LotCodeEditor.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.LotCodeEditor.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Me.LotCodeEditor.DisplayLayout.Override.CardAreaAppearance = Appearance26
        Appearance27.BorderColor = System.Drawing.Color.Silver
        Appearance27.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.LotCodeEditor.DisplayLayout.Override.CellAppearance = Appearance27
        Me.LotCodeEditor.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.LotCodeEditor.DisplayLayout.Override.CellPadding = 0
        Appearance28.BackColor = System.Drawing.SystemColors.Control
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        Me.LotCodeEditor.DisplayLayout.Override.GroupByRowAppearance = Appearance28
        Appearance29.TextHAlign = Infragistics.Win.HAlign.Left
        Me.LotCodeEditor.DisplayLayout.Override.HeaderAppearance = Appearance29
        Me.LotCodeEditor.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.LotCodeEditor.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.BorderColor = System.Drawing.Color.Silver
        Me.LotCodeEditor.DisplayLayout.Override.RowAppearance = Appearance30
        Me.LotCodeEditor.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance31.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LotCodeEditor.DisplayLayout.Override.TemplateAddRowAppearance = Appearance31
        Me.LotCodeEditor.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.LotCodeEditor.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.LotCodeEditor.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.LotCodeEditor.DisplayMember = ""
        Me.LotCodeEditor.Location = New System.Drawing.Point(118, 56)
        Me.LotCodeEditor.Name = "txtLote"
        Me.LotCodeEditor.Size = New System.Drawing.Size(156, 22)
        Me.LotCodeEditor.TabIndex = 2
        Me.LotCodeEditor.ValueMember = ""
        '
        'ArticleCodeEditor
        '
        Me.ArticleCodeEditor.Cfg06_VerCombo = False
        Me.ArticleCodeEditor.Cfg07_VerBuscador = True
        Me.ArticleCodeEditor.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ArticleCodeEditor.DisplayLayout.Appearance = Appearance32
        Me.ArticleCodeEditor.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ArticleCodeEditor.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance33.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance33.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance33.BorderColor = System.Drawing.SystemColors.Window
        Me.ArticleCodeEditor.DisplayLayout.GroupByBox.Appearance = Appearance33
        Appearance34.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ArticleCodeEditor.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance34
        Me.ArticleCodeEditor.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance35.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance35.BackColor2 = System.Drawing.SystemColors.Control
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance35.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ArticleCodeEditor.DisplayLayout.GroupByBox.PromptAppearance = Appearance35
        Me.ArticleCodeEditor.DisplayLayout.MaxColScrollRegions = 1
        Me.ArticleCodeEditor.DisplayLayout.MaxRowScrollRegions = 1
        Appearance36.BackColor = System.Drawing.SystemColors.Window
        Appearance36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ArticleCodeEditor.DisplayLayout.Override.ActiveCellAppearance = Appearance36
        Appearance37.BackColor = System.Drawing.SystemColors.Highlight
        Appearance37.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ArticleCodeEditor.DisplayLayout.Override.ActiveRowAppearance = Appearance37
        Me.ArticleCodeEditor.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ArticleCodeEditor.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Me.ArticleCodeEditor.DisplayLayout.Override.CardAreaAppearance = Appearance38
        Appearance39.BorderColor = System.Drawing.Color.Silver
        Appearance39.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ArticleCodeEditor.DisplayLayout.Override.CellAppearance = Appearance39
        Me.ArticleCodeEditor.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ArticleCodeEditor.DisplayLayout.Override.CellPadding = 0
        Appearance40.BackColor = System.Drawing.SystemColors.Control
        Appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance40.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance40.BorderColor = System.Drawing.SystemColors.Window
        Me.ArticleCodeEditor.DisplayLayout.Override.GroupByRowAppearance = Appearance40
        Appearance41.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ArticleCodeEditor.DisplayLayout.Override.HeaderAppearance = Appearance41
        Me.ArticleCodeEditor.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ArticleCodeEditor.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance42.BackColor = System.Drawing.SystemColors.Window
        Appearance42.BorderColor = System.Drawing.Color.Silver
        Me.ArticleCodeEditor.DisplayLayout.Override.RowAppearance = Appearance42
        Me.ArticleCodeEditor.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance43.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ArticleCodeEditor.DisplayLayout.Override.TemplateAddRowAppearance = Appearance43
        Me.ArticleCodeEditor.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ArticleCodeEditor.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ArticleCodeEditor.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ArticleCodeEditor.DisplayMember = ""
        Me.ArticleCodeEditor.Location = New System.Drawing.Point(118, 19)
        Me.ArticleCodeEditor.Name = "txtArticulo"
        Me.ArticleCodeEditor.Size = New System.Drawing.Size(156, 22)
        Me.ArticleCodeEditor.TabIndex = 1
        Me.ArticleCodeEditor.ValueMember = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(47, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Artículo"
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance44
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SALIR
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(41, 14)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance44
        Me.ExitButton.Size = New System.Drawing.Size(168, 39)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance45
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(692, 14)
        Me.PrintButton.Name = "btnImprimir"
        Me.PrintButton.PressedAppearance = Appearance45
        Me.PrintButton.Size = New System.Drawing.Size(168, 39)
        Me.PrintButton.TabIndex = 3
        Me.PrintButton.Text = "IMPRIMIR"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ClearButton
        '
        Me.ClearButton.Appearance = Appearance46
        Me.ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearButton.ConHover = True
        Me.ClearButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.ClearButton.Image = Nothing
        Me.ClearButton.Location = New System.Drawing.Point(475, 14)
        Me.ClearButton.Name = "btnBorrar"
        Me.ClearButton.PressedAppearance = Appearance46
        Me.ClearButton.Size = New System.Drawing.Size(168, 39)
        Me.ClearButton.TabIndex = 2
        Me.ClearButton.Text = "BORRAR"
        Me.ClearButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance47
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.AYUDA
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(258, 14)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance47
        Me.HelpButton.Size = New System.Drawing.Size(168, 39)
        Me.HelpButton.TabIndex = 0
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TraceabilityDataSet
        '
        Me.TraceabilityDataSet.DataSetName = "DSTrazabilidad"
        Me.TraceabilityDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TraceBindingSource
        '
        Me.TraceBindingSource.DataMember = "DTLotesSeguimiento"
        Me.TraceBindingSource.DataSource = Me.TraceabilityDataSet
        '
        'UG
        '
        Me.UG.ArribaAbajo = False
        Me.UG.AsignarLayoutEdicion = False
        Me.UG.AsignarLayoutLectura = True
        Me.UG.BloquearEdicion = False
        Me.UG.DataSource = Me.TraceBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 88
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 86
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 534
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn9.Header.VisiblePosition = 6
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn9, UltraGridColumn7, UltraGridColumn8})
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UG.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance48.BackColor = System.Drawing.Color.Lavender
        Appearance48.BackColor2 = System.Drawing.Color.SlateGray
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance48.FontData.BoldAsString = "True"
        Appearance48.FontData.Name = "Arial"
        Appearance48.FontData.SizeInPoints = 9.0!
        Appearance48.ForeColor = System.Drawing.Color.Black
        Appearance48.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance48
        Me.UG.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance49.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance49
        Appearance50.BackColor = System.Drawing.Color.Lavender
        Appearance50.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance50
        Appearance51.BackColor = System.Drawing.Color.Lavender
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance51
        Me.UG.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance52.BackColor = System.Drawing.Color.SlateGray
        Appearance52.FontData.BoldAsString = "True"
        Appearance52.FontData.Name = "Arial"
        Appearance52.FontData.SizeInPoints = 9.0!
        Appearance52.ForeColor = System.Drawing.Color.White
        Me.UG.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance52
        Me.UG.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.UG.Location = New System.Drawing.Point(8, 104)
        Me.UG.Name = "UG"
        Me.UG.Size = New System.Drawing.Size(864, 337)
        Me.UG.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.UG)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(879, 449)
        Me.Panel1.TabIndex = 4
        '
        'LotTrackingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(891, 531)
        Me.Name = "FormLotesSeguimiento"
        Me.Text = "LISTADO DE SEGUIMIENTO DE LOTES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.WarehouseCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDatePicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDatePicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LotCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TraceabilityDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TraceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TraceabilityDataSet As CapaDatos_Stocks.DSTrazabilidad
    Friend WithEvents TraceBindingSource As BindingSource
    Friend WithEvents WarehouseCodeEditor As CapaUtil.TellaNoEditorCodigo
    Friend WithEvents WarehouseOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents EndDatePicker As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartDatePicker As CapaUtil.TellaNoEditorFecha
    Friend WithEvents LotCodeEditor As CapaUtil.TellaNoEditorCodigo
    Friend WithEvents ArticleCodeEditor As CapaUtil.TellaNoEditorCodigo
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel1 As Panel
    Friend WithEvents UG As CapaUtil.TellaNoGrid
End Class
