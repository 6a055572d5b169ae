<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TablePaymentsForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Comandas_Pagos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdPago")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entregado")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambio")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MetaInfo")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Origen")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago_Destino")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Devolucion")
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
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.TotalsLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.PendingTitleLabel = New System.Windows.Forms.Label()
        Me.PendingValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalTitleLabel = New System.Windows.Forms.Label()
        Me.TotalValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PaidValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.WeblinkPanel = New System.Windows.Forms.Panel()
        Me.WeblinkIdLabel = New System.Windows.Forms.Label()
        Me.WeblinkMarketLabel = New System.Windows.Forms.Label()
        Me.PaymentsGrid = New CapaUtil.TellaNoGrid()
        Me.PaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New CapaDatos.DsComandas()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.TotalsLayout.SuspendLayout()
        Me.WeblinkPanel.SuspendLayout()
        CType(Me.PaymentsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 359)
        Me.PanelPie.Size = New System.Drawing.Size(777, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(777, 428)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(315, 15)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(144, 41)
        Me.ExitButton.TabIndex = 65
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ContentPanel
        '
        Me.ContentPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.TotalsLayout)
        Me.ContentPanel.Controls.Add(Me.WeblinkPanel)
        Me.ContentPanel.Controls.Add(Me.PaymentsGrid)
        Me.ContentPanel.Location = New System.Drawing.Point(7, 6)
        Me.ContentPanel.Name = "Panel3"
        Me.ContentPanel.Size = New System.Drawing.Size(762, 347)
        Me.ContentPanel.TabIndex = 73
        '
        'TotalsLayout
        '
        Me.TotalsLayout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalsLayout.BackColor = System.Drawing.Color.Transparent
        Me.TotalsLayout.ColumnCount = 2
        Me.TotalsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.0!))
        Me.TotalsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.0!))
        Me.TotalsLayout.Controls.Add(Me.PendingTitleLabel, 0, 2)
        Me.TotalsLayout.Controls.Add(Me.PendingValueLabel, 0, 2)
        Me.TotalsLayout.Controls.Add(Me.TotalTitleLabel, 0, 0)
        Me.TotalsLayout.Controls.Add(Me.TotalValueLabel, 1, 0)
        Me.TotalsLayout.Controls.Add(Me.Label6, 0, 1)
        Me.TotalsLayout.Controls.Add(Me.PaidValueLabel, 1, 1)
        Me.TotalsLayout.Location = New System.Drawing.Point(562, 264)
        Me.TotalsLayout.Name = "TableLayoutPanel1"
        Me.TotalsLayout.RowCount = 3
        Me.TotalsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TotalsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TotalsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TotalsLayout.Size = New System.Drawing.Size(183, 69)
        Me.TotalsLayout.TabIndex = 426
        '
        'PendingTitleLabel
        '
        Me.PendingTitleLabel.AutoSize = True
        Me.PendingTitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.PendingTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PendingTitleLabel.ForeColor = System.Drawing.Color.Maroon
        Me.PendingTitleLabel.Location = New System.Drawing.Point(3, 47)
        Me.PendingTitleLabel.Name = "Label7"
        Me.PendingTitleLabel.Size = New System.Drawing.Size(63, 15)
        Me.PendingTitleLabel.TabIndex = 86
        Me.PendingTitleLabel.Text = "Pendiente"
        '
        'PendingValueLabel
        '
        Me.PendingValueLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PendingValueLabel.BackColor = System.Drawing.Color.Transparent
        Me.PendingValueLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PendingValueLabel.ForeColor = System.Drawing.Color.Maroon
        Me.PendingValueLabel.Location = New System.Drawing.Point(103, 47)
        Me.PendingValueLabel.Margin = New System.Windows.Forms.Padding(3, 0, 6, 0)
        Me.PendingValueLabel.Name = "LblDetallePendiente"
        Me.PendingValueLabel.Size = New System.Drawing.Size(74, 15)
        Me.PendingValueLabel.TabIndex = 85
        Me.PendingValueLabel.Text = "888,88 €"
        Me.PendingValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingValueLabel.Value = New Decimal(New Integer() {88888, 0, 0, 131072})
        Me.PendingValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PendingValueLabel.VerFechaLimite = New Date(0)
        Me.PendingValueLabel.VerMoneda = True
        '
        'TotalTitleLabel
        '
        Me.TotalTitleLabel.AutoSize = True
        Me.TotalTitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalTitleLabel.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.TotalTitleLabel.ForeColor = System.Drawing.Color.Black
        Me.TotalTitleLabel.Location = New System.Drawing.Point(3, 0)
        Me.TotalTitleLabel.Name = "Label5"
        Me.TotalTitleLabel.Size = New System.Drawing.Size(69, 21)
        Me.TotalTitleLabel.TabIndex = 41
        Me.TotalTitleLabel.Text = "TOTAL"
        '
        'TotalValueLabel
        '
        Me.TotalValueLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalValueLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalValueLabel.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.TotalValueLabel.ForeColor = System.Drawing.Color.Black
        Me.TotalValueLabel.Location = New System.Drawing.Point(90, 0)
        Me.TotalValueLabel.Name = "LblDetalleTotal"
        Me.TotalValueLabel.Size = New System.Drawing.Size(90, 21)
        Me.TotalValueLabel.TabIndex = 42
        Me.TotalValueLabel.Text = "8888,88 €"
        Me.TotalValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalValueLabel.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.TotalValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalValueLabel.VerFechaLimite = New Date(0)
        Me.TotalValueLabel.VerMoneda = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 15)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "Pagado"
        '
        'PaidValueLabel
        '
        Me.PaidValueLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaidValueLabel.BackColor = System.Drawing.Color.Transparent
        Me.PaidValueLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PaidValueLabel.ForeColor = System.Drawing.Color.Black
        Me.PaidValueLabel.Location = New System.Drawing.Point(91, 27)
        Me.PaidValueLabel.Margin = New System.Windows.Forms.Padding(3, 0, 6, 0)
        Me.PaidValueLabel.Name = "LblDetallePagado"
        Me.PaidValueLabel.Size = New System.Drawing.Size(86, 15)
        Me.PaidValueLabel.TabIndex = 84
        Me.PaidValueLabel.Text = "888,88 €"
        Me.PaidValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PaidValueLabel.Value = New Decimal(New Integer() {88888, 0, 0, 131072})
        Me.PaidValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PaidValueLabel.VerFechaLimite = New Date(0)
        Me.PaidValueLabel.VerMoneda = True
        '
        'WeblinkPanel
        '
        Me.WeblinkPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeblinkPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WeblinkPanel.Controls.Add(Me.WeblinkIdLabel)
        Me.WeblinkPanel.Controls.Add(Me.WeblinkMarketLabel)
        Me.WeblinkPanel.Location = New System.Drawing.Point(432, 264)
        Me.WeblinkPanel.Name = "PanelDetalleWeblink"
        Me.WeblinkPanel.Size = New System.Drawing.Size(113, 39)
        Me.WeblinkPanel.TabIndex = 425
        '
        'WeblinkIdLabel
        '
        Me.WeblinkIdLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeblinkIdLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.WeblinkIdLabel.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.WeblinkIdLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.WeblinkIdLabel.Location = New System.Drawing.Point(-1, 19)
        Me.WeblinkIdLabel.Name = "LblDetalleWeblinkId"
        Me.WeblinkIdLabel.Size = New System.Drawing.Size(112, 18)
        Me.WeblinkIdLabel.TabIndex = 49
        Me.WeblinkIdLabel.Text = "6WKJ4H3F6"
        Me.WeblinkIdLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeblinkMarketLabel
        '
        Me.WeblinkMarketLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeblinkMarketLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.WeblinkMarketLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.WeblinkMarketLabel.ForeColor = System.Drawing.Color.White
        Me.WeblinkMarketLabel.Location = New System.Drawing.Point(-1, 0)
        Me.WeblinkMarketLabel.Name = "LblDetalleWeblinkMarketName"
        Me.WeblinkMarketLabel.Size = New System.Drawing.Size(112, 18)
        Me.WeblinkMarketLabel.TabIndex = 48
        Me.WeblinkMarketLabel.Text = "JustEat"
        Me.WeblinkMarketLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaymentsGrid
        '
        Me.PaymentsGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentsGrid.ArribaAbajo = False
        Me.PaymentsGrid.AsignarLayoutEdicion = False
        Me.PaymentsGrid.AsignarLayoutLectura = False
        Me.PaymentsGrid.BloquearEdicion = False
        Me.PaymentsGrid.DataSource = Me.PaymentsBindingSource
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Appearance2.FontData.SizeInPoints = 12.0!
        Me.PaymentsGrid.DisplayLayout.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 5
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 7
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 2
        UltraGridColumn6.Header.VisiblePosition = 3
        UltraGridColumn6.Width = 110
        UltraGridColumn7.Header.VisiblePosition = 4
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17})
        Me.PaymentsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.PaymentsGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PaymentsGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.PaymentsGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.PaymentsGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.PaymentsGrid.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PaymentsGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance4
        Me.PaymentsGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PaymentsGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PaymentsGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.PaymentsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.PaymentsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PaymentsGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.Khaki
        Me.PaymentsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.PaymentsGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.PaymentsGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.PaymentsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.PaymentsGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.PaymentsGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.PaymentsGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.PaymentsGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.PaymentsGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Me.PaymentsGrid.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.PaymentsGrid.DisplayLayout.Override.CellAppearance = Appearance9
        Me.PaymentsGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.PaymentsGrid.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.PaymentsGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Appearance11.BackColor2 = System.Drawing.Color.SlateGray
        Appearance11.ForeColor = System.Drawing.Color.Black
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentsGrid.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.PaymentsGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance12.BackColor = System.Drawing.Color.AliceBlue
        Me.PaymentsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Appearance13.BorderColor = System.Drawing.Color.Black
        Me.PaymentsGrid.DisplayLayout.Override.RowAppearance = Appearance13
        Me.PaymentsGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.PaymentsGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.PaymentsGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PaymentsGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PaymentsGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PaymentsGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance14
        Me.PaymentsGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Default
        Me.PaymentsGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.PaymentsGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.PaymentsGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.PaymentsGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.PaymentsGrid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentsGrid.Location = New System.Drawing.Point(15, 14)
        Me.PaymentsGrid.Name = "GridPagos"
        Me.PaymentsGrid.Size = New System.Drawing.Size(730, 238)
        Me.PaymentsGrid.TabIndex = 64
        '
        'PaymentsBindingSource
        '
        Me.PaymentsBindingSource.DataMember = "Comandas_Pagos"
        Me.PaymentsBindingSource.DataSource = Me.OrdersDataSet
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "DsComandas"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TablePaymentsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(777, 428)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvVisualizarPagosComanda"
        Me.ShowInTaskbar = False
        Me.Text = "PAGOS DE LA MESA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.TotalsLayout.ResumeLayout(False)
        Me.TotalsLayout.PerformLayout()
        Me.WeblinkPanel.ResumeLayout(False)
        CType(Me.PaymentsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents PaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersDataSet As CapaDatos.DsComandas
    Friend WithEvents WeblinkPanel As System.Windows.Forms.Panel
    Friend WithEvents WeblinkIdLabel As System.Windows.Forms.Label
    Friend WithEvents WeblinkMarketLabel As System.Windows.Forms.Label
    Friend WithEvents TotalsLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TotalTitleLabel As System.Windows.Forms.Label
    Friend WithEvents TotalValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PaidValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PendingTitleLabel As System.Windows.Forms.Label
    Friend WithEvents PendingValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaymentsGrid As CapaUtil.TellaNoGrid
End Class
