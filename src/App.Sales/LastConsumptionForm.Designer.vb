<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LastConsumptionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents LinesGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DocumentLinesBinding As System.Windows.Forms.BindingSource
    Friend WithEvents DocumentsDataSet As CapaDatos.DsDocumentos
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents HeaderGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ClientLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumberField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Fecha As CapaUtil.TellaNoLabelFormat
    Friend WithEvents MobilePhoneField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LandlinePhoneField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AddressField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerNameField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ZoneField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ZoneDescriptionField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ZoneLabel As System.Windows.Forms.Label
    Friend WithEvents RepresentativeNameField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RepresentativeLabel As System.Windows.Forms.Label
    Friend WithEvents ArrivalTimeField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DepartureTimeField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DepartureLabel As System.Windows.Forms.Label
    Friend WithEvents SummaryPanel As System.Windows.Forms.Panel
    Friend WithEvents MoveUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MoveDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TotalsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents YearTotalField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents YearTotalLabel As System.Windows.Forms.Label
    Friend WithEvents MonthTotalField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents MonthTotalLabel As System.Windows.Forms.Label
    Friend WithEvents LastConsumptionField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LastConsumptionLabel As System.Windows.Forms.Label
    Friend WithEvents TotalSalesField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalSalesLabel As System.Windows.Forms.Label
    Friend WithEvents SalesStatsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AverageOrderAmountField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AverageOrderAmountLabel As System.Windows.Forms.Label
    Friend WithEvents TotalOrdersField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalOrdersLabel As System.Windows.Forms.Label
    Friend WithEvents YearSalesCountField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents YearSalesCountLabel As System.Windows.Forms.Label
    Friend WithEvents MonthSalesCountField As CapaUtil.TellaNoLabelFormat
    Friend WithEvents MonthSalesCountLabel As System.Windows.Forms.Label
    Friend WithEvents TransferButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StreetNumberField As CapaUtil.TellaNoLabelFormat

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
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.LinesGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.MoveUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MoveDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.HeaderGroup = New System.Windows.Forms.GroupBox()
        Me.StreetNumberField = New CapaUtil.TellaNoLabelFormat()
        Me.ZoneField = New CapaUtil.TellaNoLabelFormat()
        Me.ZoneDescriptionField = New CapaUtil.TellaNoLabelFormat()
        Me.ZoneLabel = New System.Windows.Forms.Label()
        Me.RepresentativeNameField = New CapaUtil.TellaNoLabelFormat()
        Me.RepresentativeLabel = New System.Windows.Forms.Label()
        Me.ArrivalTimeField = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DepartureTimeField = New CapaUtil.TellaNoLabelFormat()
        Me.DepartureLabel = New System.Windows.Forms.Label()
        Me.MobilePhoneField = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LandlinePhoneField = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AddressField = New CapaUtil.TellaNoLabelFormat()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.CustomerNameField = New CapaUtil.TellaNoLabelFormat()
        Me.NumberField = New CapaUtil.TellaNoLabelFormat()
        Me.Fecha = New CapaUtil.TellaNoLabelFormat()
        Me.ClientLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SummaryPanel = New System.Windows.Forms.Panel()
        Me.SalesStatsGroup = New System.Windows.Forms.GroupBox()
        Me.AverageOrderAmountField = New CapaUtil.TellaNoLabelFormat()
        Me.AverageOrderAmountLabel = New System.Windows.Forms.Label()
        Me.TotalOrdersField = New CapaUtil.TellaNoLabelFormat()
        Me.TotalOrdersLabel = New System.Windows.Forms.Label()
        Me.YearSalesCountField = New CapaUtil.TellaNoLabelFormat()
        Me.YearSalesCountLabel = New System.Windows.Forms.Label()
        Me.MonthSalesCountField = New CapaUtil.TellaNoLabelFormat()
        Me.MonthSalesCountLabel = New System.Windows.Forms.Label()
        Me.TotalsGroup = New System.Windows.Forms.GroupBox()
        Me.TotalSalesField = New CapaUtil.TellaNoLabelFormat()
        Me.TotalSalesLabel = New System.Windows.Forms.Label()
        Me.YearTotalField = New CapaUtil.TellaNoLabelFormat()
        Me.YearTotalLabel = New System.Windows.Forms.Label()
        Me.MonthTotalField = New CapaUtil.TellaNoLabelFormat()
        Me.MonthTotalLabel = New System.Windows.Forms.Label()
        Me.LastConsumptionField = New CapaUtil.TellaNoLabelFormat()
        Me.LastConsumptionLabel = New System.Windows.Forms.Label()
        Me.TransferButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DocumentLinesBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.DocumentsDataSet = New CapaDatos.DsDocumentos()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.HeaderGroup.SuspendLayout()
        Me.SummaryPanel.SuspendLayout()
        Me.SalesStatsGroup.SuspendLayout()
        Me.TotalsGroup.SuspendLayout()
        CType(Me.DocumentLinesBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.TransferButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 634)
        Me.PanelPie.Size = New System.Drawing.Size(872, 50)
        '
        'PanelPpal
        '
        Me.PanelPpal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPpal.Controls.Add(Me.SummaryPanel)
        Me.PanelPpal.Controls.Add(Me.HeaderPanel)
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Dock = System.Windows.Forms.DockStyle.None
        Me.PanelPpal.Size = New System.Drawing.Size(872, 684)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.HeaderPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SummaryPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'GridPanel
        '
        Me.GridPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.LinesGrid)
        Me.GridPanel.Controls.Add(Me.MoveUpButton)
        Me.GridPanel.Controls.Add(Me.MoveDownButton)
        Me.GridPanel.Location = New System.Drawing.Point(7, 155)
        Me.GridPanel.Name = "Panel2"
        Me.GridPanel.Size = New System.Drawing.Size(580, 476)
        Me.GridPanel.TabIndex = 91
        '
        'LinesGrid
        '
        Me.LinesGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinesGrid.DataSource = Me.DocumentLinesBinding
        Appearance1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.LinesGrid.DisplayLayout.Appearance = Appearance1
        Me.LinesGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.LinesGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.LinesGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.LinesGrid.DisplayLayout.InterBandSpacing = 0
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Me.LinesGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.LinesGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.LinesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.LinesGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.LinesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(192, 192, 0)
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(92, 92, 0)
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.LinesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance4.FontData.Name = "Arial"
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.FontData.Name = "Arial"
        Appearance5.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance5
        Me.LinesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.LinesGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.LinesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.LinesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesGrid.Location = New System.Drawing.Point(3, 3)
        Me.LinesGrid.Name = "Grid"
        Me.LinesGrid.Size = New System.Drawing.Size(514, 468)
        Me.LinesGrid.TabIndex = 0
        '
        'MoveUpButton
        '
        Me.MoveUpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MoveUpButton.Appearance = Appearance6
        Me.MoveUpButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveUpButton.ConHover = True
        Me.MoveUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.MoveUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.MoveUpButton.Image = Nothing
        Me.MoveUpButton.Location = New System.Drawing.Point(525, 3)
        Me.MoveUpButton.Name = "Subir"
        Me.MoveUpButton.PressedAppearance = Appearance6
        Me.MoveUpButton.Size = New System.Drawing.Size(45, 41)
        Me.MoveUpButton.TabIndex = 92
        Me.MoveUpButton.Text = Nothing
        Me.MoveUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoveUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'MoveDownButton
        '
        Me.MoveDownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MoveDownButton.Appearance = Appearance7
        Me.MoveDownButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveDownButton.ConHover = True
        Me.MoveDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.MoveDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.MoveDownButton.Image = Nothing
        Me.MoveDownButton.Location = New System.Drawing.Point(525, 430)
        Me.MoveDownButton.Name = "Bajar"
        Me.MoveDownButton.PressedAppearance = Appearance7
        Me.MoveDownButton.Size = New System.Drawing.Size(45, 41)
        Me.MoveDownButton.TabIndex = 93
        Me.MoveDownButton.Text = Nothing
        Me.MoveDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoveDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.HeaderPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderPanel.Controls.Add(Me.HeaderGroup)
        Me.HeaderPanel.Location = New System.Drawing.Point(8, 7)
        Me.HeaderPanel.Name = "Panel1"
        Me.HeaderPanel.Size = New System.Drawing.Size(857, 142)
        Me.HeaderPanel.TabIndex = 92
        '
        'HeaderGroup
        '
        Me.HeaderGroup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderGroup.Controls.Add(Me.StreetNumberField)
        Me.HeaderGroup.Controls.Add(Me.ZoneField)
        Me.HeaderGroup.Controls.Add(Me.ZoneDescriptionField)
        Me.HeaderGroup.Controls.Add(Me.ZoneLabel)
        Me.HeaderGroup.Controls.Add(Me.RepresentativeNameField)
        Me.HeaderGroup.Controls.Add(Me.RepresentativeLabel)
        Me.HeaderGroup.Controls.Add(Me.ArrivalTimeField)
        Me.HeaderGroup.Controls.Add(Me.Label8)
        Me.HeaderGroup.Controls.Add(Me.DepartureTimeField)
        Me.HeaderGroup.Controls.Add(Me.DepartureLabel)
        Me.HeaderGroup.Controls.Add(Me.MobilePhoneField)
        Me.HeaderGroup.Controls.Add(Me.Label6)
        Me.HeaderGroup.Controls.Add(Me.LandlinePhoneField)
        Me.HeaderGroup.Controls.Add(Me.Label3)
        Me.HeaderGroup.Controls.Add(Me.AddressField)
        Me.HeaderGroup.Controls.Add(Me.AddressLabel)
        Me.HeaderGroup.Controls.Add(Me.CustomerNameField)
        Me.HeaderGroup.Controls.Add(Me.NumberField)
        Me.HeaderGroup.Controls.Add(Me.Fecha)
        Me.HeaderGroup.Controls.Add(Me.ClientLabel)
        Me.HeaderGroup.Controls.Add(Me.Label2)
        Me.HeaderGroup.Controls.Add(Me.Label4)
        Me.HeaderGroup.Location = New System.Drawing.Point(3, 3)
        Me.HeaderGroup.Name = "GroupBox1"
        Me.HeaderGroup.Size = New System.Drawing.Size(846, 130)
        Me.HeaderGroup.TabIndex = 100
        Me.HeaderGroup.TabStop = False
        '
        'StreetNumberField
        '
        Me.StreetNumberField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StreetNumberField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StreetNumberField.Location = New System.Drawing.Point(537, 42)
        Me.StreetNumberField.Name = "NumCalle"
        Me.StreetNumberField.Size = New System.Drawing.Size(287, 20)
        Me.StreetNumberField.TabIndex = 122
        Me.StreetNumberField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StreetNumberField.Value = Nothing
        Me.StreetNumberField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.StreetNumberField.VerFechaLimite = New Date(CType(0, Long))
        '
        'ZoneField
        '
        Me.ZoneField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ZoneField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoneField.Location = New System.Drawing.Point(103, 102)
        Me.ZoneField.Name = "Zona"
        Me.ZoneField.Size = New System.Drawing.Size(47, 20)
        Me.ZoneField.TabIndex = 121
        Me.ZoneField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ZoneField.Value = Nothing
        Me.ZoneField.VerCeros = False
        Me.ZoneField.VerFechaLimite = New Date(CType(0, Long))
        '
        'ZoneDescriptionField
        '
        Me.ZoneDescriptionField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ZoneDescriptionField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoneDescriptionField.Location = New System.Drawing.Point(156, 102)
        Me.ZoneDescriptionField.Name = "DescZona"
        Me.ZoneDescriptionField.Size = New System.Drawing.Size(332, 20)
        Me.ZoneDescriptionField.TabIndex = 120
        Me.ZoneDescriptionField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ZoneDescriptionField.Value = Nothing
        Me.ZoneDescriptionField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.ZoneDescriptionField.VerFechaLimite = New Date(CType(0, Long))
        '
        'ZoneLabel
        '
        Me.ZoneLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoneLabel.Location = New System.Drawing.Point(16, 102)
        Me.ZoneLabel.Name = "Label10"
        Me.ZoneLabel.Size = New System.Drawing.Size(77, 20)
        Me.ZoneLabel.TabIndex = 119
        Me.ZoneLabel.Text = "ZONA"
        Me.ZoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RepresentativeNameField
        '
        Me.RepresentativeNameField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepresentativeNameField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepresentativeNameField.Location = New System.Drawing.Point(586, 72)
        Me.RepresentativeNameField.Name = "NomRep"
        Me.RepresentativeNameField.Size = New System.Drawing.Size(238, 20)
        Me.RepresentativeNameField.TabIndex = 118
        Me.RepresentativeNameField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepresentativeNameField.Value = Nothing
        Me.RepresentativeNameField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.RepresentativeNameField.VerFechaLimite = New Date(CType(0, Long))
        '
        'RepresentativeLabel
        '
        Me.RepresentativeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepresentativeLabel.Location = New System.Drawing.Point(499, 72)
        Me.RepresentativeLabel.Name = "Label9"
        Me.RepresentativeLabel.Size = New System.Drawing.Size(81, 20)
        Me.RepresentativeLabel.TabIndex = 117
        Me.RepresentativeLabel.Text = "REPARTIDOR"
        Me.RepresentativeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ArrivalTimeField
        '
        Me.ArrivalTimeField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArrivalTimeField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArrivalTimeField.Location = New System.Drawing.Point(766, 102)
        Me.ArrivalTimeField.Name = "Llegada"
        Me.ArrivalTimeField.Size = New System.Drawing.Size(58, 20)
        Me.ArrivalTimeField.TabIndex = 116
        Me.ArrivalTimeField.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ArrivalTimeField.Value = Nothing
        Me.ArrivalTimeField.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloHoraMin
        Me.ArrivalTimeField.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(675, 102)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 20)
        Me.Label8.TabIndex = 115
        Me.Label8.Text = "H.LLEGADA"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DepartureTimeField
        '
        Me.DepartureTimeField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DepartureTimeField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartureTimeField.Location = New System.Drawing.Point(586, 102)
        Me.DepartureTimeField.Name = "Salida"
        Me.DepartureTimeField.Size = New System.Drawing.Size(58, 20)
        Me.DepartureTimeField.TabIndex = 114
        Me.DepartureTimeField.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DepartureTimeField.Value = Nothing
        Me.DepartureTimeField.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloHoraMin
        Me.DepartureTimeField.VerFechaLimite = New Date(CType(0, Long))
        '
        'DepartureLabel
        '
        Me.DepartureLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartureLabel.Location = New System.Drawing.Point(499, 102)
        Me.DepartureLabel.Name = "Label7"
        Me.DepartureLabel.Size = New System.Drawing.Size(81, 20)
        Me.DepartureLabel.TabIndex = 113
        Me.DepartureLabel.Text = "H.SALIDA"
        Me.DepartureLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MobilePhoneField
        '
        Me.MobilePhoneField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MobilePhoneField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobilePhoneField.Location = New System.Drawing.Point(344, 72)
        Me.MobilePhoneField.Name = "TelMovil"
        Me.MobilePhoneField.Size = New System.Drawing.Size(144, 20)
        Me.MobilePhoneField.TabIndex = 112
        Me.MobilePhoneField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MobilePhoneField.Value = Nothing
        Me.MobilePhoneField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.MobilePhoneField.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(270, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 20)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "TEL.MÓVIL"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LandlinePhoneField
        '
        Me.LandlinePhoneField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LandlinePhoneField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LandlinePhoneField.Location = New System.Drawing.Point(103, 72)
        Me.LandlinePhoneField.Name = "TelFijo"
        Me.LandlinePhoneField.Size = New System.Drawing.Size(144, 20)
        Me.LandlinePhoneField.TabIndex = 110
        Me.LandlinePhoneField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LandlinePhoneField.Value = Nothing
        Me.LandlinePhoneField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.LandlinePhoneField.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 20)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "TEL.FIJO"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AddressField
        '
        Me.AddressField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AddressField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressField.Location = New System.Drawing.Point(103, 42)
        Me.AddressField.Name = "Direccion"
        Me.AddressField.Size = New System.Drawing.Size(428, 20)
        Me.AddressField.TabIndex = 108
        Me.AddressField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddressField.Value = Nothing
        Me.AddressField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.AddressField.VerFechaLimite = New Date(CType(0, Long))
        '
        'AddressLabel
        '
        Me.AddressLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Location = New System.Drawing.Point(16, 42)
        Me.AddressLabel.Name = "Label1"
        Me.AddressLabel.Size = New System.Drawing.Size(77, 20)
        Me.AddressLabel.TabIndex = 107
        Me.AddressLabel.Text = "DIRECCIÓN"
        Me.AddressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CustomerNameField
        '
        Me.CustomerNameField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerNameField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameField.Location = New System.Drawing.Point(460, 12)
        Me.CustomerNameField.Name = "NomCli"
        Me.CustomerNameField.Size = New System.Drawing.Size(364, 20)
        Me.CustomerNameField.TabIndex = 106
        Me.CustomerNameField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CustomerNameField.Value = Nothing
        Me.CustomerNameField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.CustomerNameField.VerFechaLimite = New Date(CType(0, Long))
        '
        'NumberField
        '
        Me.NumberField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NumberField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberField.Location = New System.Drawing.Point(103, 12)
        Me.NumberField.Name = "Numero"
        Me.NumberField.Size = New System.Drawing.Size(152, 20)
        Me.NumberField.TabIndex = 105
        Me.NumberField.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumberField.Value = Nothing
        Me.NumberField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.NumberField.VerFechaLimite = New Date(CType(0, Long))
        '
        'Fecha
        '
        Me.Fecha.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fecha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha.Location = New System.Drawing.Point(311, 12)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(85, 20)
        Me.Fecha.TabIndex = 104
        Me.Fecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Fecha.Value = Nothing
        Me.Fecha.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.Fecha.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'ClientLabel
        '
        Me.ClientLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientLabel.Location = New System.Drawing.Point(399, 12)
        Me.ClientLabel.Name = "Label5"
        Me.ClientLabel.Size = New System.Drawing.Size(54, 20)
        Me.ClientLabel.TabIndex = 102
        Me.ClientLabel.Text = "CLIENTE"
        Me.ClientLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(261, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 20)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "FECHA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 20)
        Me.Label4.TabIndex = 98
        Me.Label4.Text = "DOCUMENTO"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SummaryPanel
        '
        Me.SummaryPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SummaryPanel.BackColor = System.Drawing.Color.White
        Me.SummaryPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SummaryPanel.Controls.Add(Me.SalesStatsGroup)
        Me.SummaryPanel.Controls.Add(Me.TotalsGroup)
        Me.SummaryPanel.Location = New System.Drawing.Point(594, 155)
        Me.SummaryPanel.Name = "Panel3"
        Me.SummaryPanel.Size = New System.Drawing.Size(271, 476)
        Me.SummaryPanel.TabIndex = 93
        '
        'SalesStatsGroup
        '
        Me.SalesStatsGroup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SalesStatsGroup.Controls.Add(Me.AverageOrderAmountField)
        Me.SalesStatsGroup.Controls.Add(Me.AverageOrderAmountLabel)
        Me.SalesStatsGroup.Controls.Add(Me.TotalOrdersField)
        Me.SalesStatsGroup.Controls.Add(Me.TotalOrdersLabel)
        Me.SalesStatsGroup.Controls.Add(Me.YearSalesCountField)
        Me.SalesStatsGroup.Controls.Add(Me.YearSalesCountLabel)
        Me.SalesStatsGroup.Controls.Add(Me.MonthSalesCountField)
        Me.SalesStatsGroup.Controls.Add(Me.MonthSalesCountLabel)
        Me.SalesStatsGroup.Location = New System.Drawing.Point(10, 237)
        Me.SalesStatsGroup.Name = "GroupBox3"
        Me.SalesStatsGroup.Size = New System.Drawing.Size(252, 228)
        Me.SalesStatsGroup.TabIndex = 95
        Me.SalesStatsGroup.TabStop = False
        '
        'AverageOrderAmountField
        '
        Me.AverageOrderAmountField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AverageOrderAmountField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AverageOrderAmountField.Location = New System.Drawing.Point(51, 190)
        Me.AverageOrderAmountField.Name = "ImporteMedio"
        Me.AverageOrderAmountField.Size = New System.Drawing.Size(150, 20)
        Me.AverageOrderAmountField.TabIndex = 128
        Me.AverageOrderAmountField.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AverageOrderAmountField.Value = Nothing
        Me.AverageOrderAmountField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AverageOrderAmountField.VerFechaLimite = New Date(CType(0, Long))
        Me.AverageOrderAmountField.VerMoneda = True
        '
        'AverageOrderAmountLabel
        '
        Me.AverageOrderAmountLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AverageOrderAmountLabel.Location = New System.Drawing.Point(6, 167)
        Me.AverageOrderAmountLabel.Name = "Label15"
        Me.AverageOrderAmountLabel.Size = New System.Drawing.Size(240, 20)
        Me.AverageOrderAmountLabel.TabIndex = 127
        Me.AverageOrderAmountLabel.Text = "Importe Medio por Comanda"
        Me.AverageOrderAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalOrdersField
        '
        Me.TotalOrdersField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalOrdersField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalOrdersField.Location = New System.Drawing.Point(51, 140)
        Me.TotalOrdersField.Name = "Num3"
        Me.TotalOrdersField.Size = New System.Drawing.Size(150, 20)
        Me.TotalOrdersField.TabIndex = 126
        Me.TotalOrdersField.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalOrdersField.Value = Nothing
        Me.TotalOrdersField.VerFechaLimite = New Date(CType(0, Long))
        '
        'TotalOrdersLabel
        '
        Me.TotalOrdersLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalOrdersLabel.Location = New System.Drawing.Point(6, 117)
        Me.TotalOrdersLabel.Name = "Label16"
        Me.TotalOrdersLabel.Size = New System.Drawing.Size(240, 20)
        Me.TotalOrdersLabel.TabIndex = 125
        Me.TotalOrdersLabel.Text = "Número Total ventas"
        Me.TotalOrdersLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'YearSalesCountField
        '
        Me.YearSalesCountField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.YearSalesCountField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearSalesCountField.Location = New System.Drawing.Point(51, 91)
        Me.YearSalesCountField.Name = "Num2"
        Me.YearSalesCountField.Size = New System.Drawing.Size(150, 20)
        Me.YearSalesCountField.TabIndex = 124
        Me.YearSalesCountField.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.YearSalesCountField.Value = Nothing
        Me.YearSalesCountField.VerFechaLimite = New Date(CType(0, Long))
        '
        'YearSalesCountLabel
        '
        Me.YearSalesCountLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearSalesCountLabel.Location = New System.Drawing.Point(6, 68)
        Me.YearSalesCountLabel.Name = "Label17"
        Me.YearSalesCountLabel.Size = New System.Drawing.Size(240, 20)
        Me.YearSalesCountLabel.TabIndex = 123
        Me.YearSalesCountLabel.Text = "Num. Ventas Año (2008)"
        Me.YearSalesCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MonthSalesCountField
        '
        Me.MonthSalesCountField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MonthSalesCountField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthSalesCountField.Location = New System.Drawing.Point(51, 39)
        Me.MonthSalesCountField.Name = "Num1"
        Me.MonthSalesCountField.Size = New System.Drawing.Size(150, 20)
        Me.MonthSalesCountField.TabIndex = 122
        Me.MonthSalesCountField.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MonthSalesCountField.Value = Nothing
        Me.MonthSalesCountField.VerFechaLimite = New Date(CType(0, Long))
        '
        'MonthSalesCountLabel
        '
        Me.MonthSalesCountLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthSalesCountLabel.Location = New System.Drawing.Point(6, 16)
        Me.MonthSalesCountLabel.Name = "Label18"
        Me.MonthSalesCountLabel.Size = New System.Drawing.Size(240, 20)
        Me.MonthSalesCountLabel.TabIndex = 120
        Me.MonthSalesCountLabel.Text = "Num. ventas Mes (09)"
        Me.MonthSalesCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalsGroup
        '
        Me.TotalsGroup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalsGroup.Controls.Add(Me.TotalSalesField)
        Me.TotalsGroup.Controls.Add(Me.TotalSalesLabel)
        Me.TotalsGroup.Controls.Add(Me.YearTotalField)
        Me.TotalsGroup.Controls.Add(Me.YearTotalLabel)
        Me.TotalsGroup.Controls.Add(Me.MonthTotalField)
        Me.TotalsGroup.Controls.Add(Me.MonthTotalLabel)
        Me.TotalsGroup.Controls.Add(Me.LastConsumptionField)
        Me.TotalsGroup.Controls.Add(Me.LastConsumptionLabel)
        Me.TotalsGroup.Location = New System.Drawing.Point(10, 3)
        Me.TotalsGroup.Name = "GroupBox2"
        Me.TotalsGroup.Size = New System.Drawing.Size(252, 228)
        Me.TotalsGroup.TabIndex = 94
        Me.TotalsGroup.TabStop = False
        '
        'TotalSalesField
        '
        Me.TotalSalesField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalSalesField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalSalesField.Location = New System.Drawing.Point(51, 190)
        Me.TotalSalesField.Name = "Total3"
        Me.TotalSalesField.Size = New System.Drawing.Size(150, 20)
        Me.TotalSalesField.TabIndex = 128
        Me.TotalSalesField.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalSalesField.Value = Nothing
        Me.TotalSalesField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalSalesField.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalSalesField.VerMoneda = True
        '
        'TotalSalesLabel
        '
        Me.TotalSalesLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalSalesLabel.Location = New System.Drawing.Point(6, 167)
        Me.TotalSalesLabel.Name = "Label14"
        Me.TotalSalesLabel.Size = New System.Drawing.Size(240, 20)
        Me.TotalSalesLabel.TabIndex = 127
        Me.TotalSalesLabel.Text = "Total Ventas"
        Me.TotalSalesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'YearTotalField
        '
        Me.YearTotalField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.YearTotalField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearTotalField.Location = New System.Drawing.Point(51, 140)
        Me.YearTotalField.Name = "Total2"
        Me.YearTotalField.Size = New System.Drawing.Size(150, 20)
        Me.YearTotalField.TabIndex = 126
        Me.YearTotalField.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.YearTotalField.Value = Nothing
        Me.YearTotalField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.YearTotalField.VerFechaLimite = New Date(CType(0, Long))
        Me.YearTotalField.VerMoneda = True
        '
        'YearTotalLabel
        '
        Me.YearTotalLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearTotalLabel.Location = New System.Drawing.Point(6, 117)
        Me.YearTotalLabel.Name = "Label13"
        Me.YearTotalLabel.Size = New System.Drawing.Size(240, 20)
        Me.YearTotalLabel.TabIndex = 125
        Me.YearTotalLabel.Text = "Total Ventas Año (2008)"
        Me.YearTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MonthTotalField
        '
        Me.MonthTotalField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MonthTotalField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthTotalField.Location = New System.Drawing.Point(51, 91)
        Me.MonthTotalField.Name = "Total1"
        Me.MonthTotalField.Size = New System.Drawing.Size(150, 20)
        Me.MonthTotalField.TabIndex = 124
        Me.MonthTotalField.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MonthTotalField.Value = Nothing
        Me.MonthTotalField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.MonthTotalField.VerFechaLimite = New Date(CType(0, Long))
        Me.MonthTotalField.VerMoneda = True
        '
        'MonthTotalLabel
        '
        Me.MonthTotalLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthTotalLabel.Location = New System.Drawing.Point(6, 68)
        Me.MonthTotalLabel.Name = "Label12"
        Me.MonthTotalLabel.Size = New System.Drawing.Size(240, 20)
        Me.MonthTotalLabel.TabIndex = 123
        Me.MonthTotalLabel.Text = "Total ventas Mes (01)"
        Me.MonthTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LastConsumptionField
        '
        Me.LastConsumptionField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LastConsumptionField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastConsumptionField.Location = New System.Drawing.Point(51, 39)
        Me.LastConsumptionField.Name = "UltimoConsumo"
        Me.LastConsumptionField.Size = New System.Drawing.Size(150, 20)
        Me.LastConsumptionField.TabIndex = 122
        Me.LastConsumptionField.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LastConsumptionField.Value = Nothing
        Me.LastConsumptionField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LastConsumptionField.VerFechaLimite = New Date(CType(0, Long))
        '
        'LastConsumptionLabel
        '
        Me.LastConsumptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastConsumptionLabel.Location = New System.Drawing.Point(6, 16)
        Me.LastConsumptionLabel.Name = "Label11"
        Me.LastConsumptionLabel.Size = New System.Drawing.Size(240, 20)
        Me.LastConsumptionLabel.TabIndex = 120
        Me.LastConsumptionLabel.Text = "Importe Último Consumo"
        Me.LastConsumptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransferButton
        '
        Me.TransferButton.Appearance = Appearance8
        Me.TransferButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferButton.ConHover = True
        Me.TransferButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.TransferButton.Image = Nothing
        Me.TransferButton.Location = New System.Drawing.Point(654, 7)
        Me.TransferButton.Name = "Traspasar"
        Me.TransferButton.PressedAppearance = Appearance8
        Me.TransferButton.Size = New System.Drawing.Size(152, 35)
        Me.TransferButton.TabIndex = 117
        Me.TransferButton.Text = "Traspasar a Comanda"
        Me.TransferButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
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
        Me.ExitButton.Location = New System.Drawing.Point(64, 7)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance9
        Me.ExitButton.Size = New System.Drawing.Size(152, 35)
        Me.ExitButton.TabIndex = 116
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'DocumentLinesBinding
        '
        Me.DocumentLinesBinding.DataMember = "Documentos_Lineas"
        Me.DocumentLinesBinding.DataSource = Me.DocumentsDataSet
        '
        'DocumentsDataSet
        '
        Me.DocumentsDataSet.DataSetName = "DsDocumentos"
        Me.DocumentsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LastConsumptionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(872, 684)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormConsumosClienteSDO"
        Me.ShowInTaskbar = False
        Me.Text = "ÚLTIMO CONSUMO CLIENTE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderGroup.ResumeLayout(False)
        Me.SummaryPanel.ResumeLayout(False)
        Me.SalesStatsGroup.ResumeLayout(False)
        Me.TotalsGroup.ResumeLayout(False)
        CType(Me.DocumentLinesBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
