<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TablePaymentsForm2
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
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Comandas_Pagos", -1)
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
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelPaymentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.ValidatePaymentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TotalsTableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.PendingCaptionLabel = New System.Windows.Forms.Label()
        Me.PendingValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalCaptionLabel = New System.Windows.Forms.Label()
        Me.TotalValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PaidValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.WeblinkDetailPanel = New System.Windows.Forms.Panel()
        Me.WeblinkIdLabel = New System.Windows.Forms.Label()
        Me.WeblinkMarketLabel = New System.Windows.Forms.Label()
        Me.GridPagos = New CapaUtil.TellaNoGrid()
        Me.PaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommandDataSet = New CapaDatos.DsComandas()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.TotalsTableLayout.SuspendLayout()
        Me.WeblinkDetailPanel.SuspendLayout()
        CType(Me.GridPagos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ExitButton.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(315, 15)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(144, 41)
        Me.ExitButton.TabIndex = 65
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'CancelPaymentButton
        '
        Me.CancelPaymentButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.CancelPaymentButton.Appearance = Appearance2
        Me.CancelPaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelPaymentButton.ConHover = True
        Me.CancelPaymentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelPaymentButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.CancelPaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelPaymentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelPaymentButton.Image = Nothing
        Me.CancelPaymentButton.Location = New System.Drawing.Point(15, 263)
        Me.CancelPaymentButton.Name = "BtnCancelarPago"
        Me.CancelPaymentButton.PressedAppearance = Appearance2
        Me.CancelPaymentButton.Size = New System.Drawing.Size(124, 41)
        Me.CancelPaymentButton.TabIndex = 424
        Me.CancelPaymentButton.Text = "Cancelar Pago"
        Me.CancelPaymentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelPaymentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ContentPanel
        '
        Me.ContentPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.ValidatePaymentButton)
        Me.ContentPanel.Controls.Add(Me.TotalsTableLayout)
        Me.ContentPanel.Controls.Add(Me.WeblinkDetailPanel)
        Me.ContentPanel.Controls.Add(Me.CancelPaymentButton)
        Me.ContentPanel.Controls.Add(Me.GridPagos)
        Me.ContentPanel.Location = New System.Drawing.Point(7, 6)
        Me.ContentPanel.Name = "Panel3"
        Me.ContentPanel.Size = New System.Drawing.Size(762, 347)
        Me.ContentPanel.TabIndex = 73
        '
        'ValidatePaymentButton
        '
        Me.ValidatePaymentButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.ValidatePaymentButton.Appearance = Appearance3
        Me.ValidatePaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.ValidatePaymentButton.ConHover = True
        Me.ValidatePaymentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ValidatePaymentButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.ValidatePaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValidatePaymentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ValidatePaymentButton.Image = Nothing
        Me.ValidatePaymentButton.Location = New System.Drawing.Point(145, 263)
        Me.ValidatePaymentButton.Name = "BtnValidarPago"
        Me.ValidatePaymentButton.PressedAppearance = Appearance3
        Me.ValidatePaymentButton.Size = New System.Drawing.Size(124, 41)
        Me.ValidatePaymentButton.TabIndex = 427
        Me.ValidatePaymentButton.Text = "Validar Pago"
        Me.ValidatePaymentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValidatePaymentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TotalsTableLayout
        '
        Me.TotalsTableLayout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalsTableLayout.BackColor = System.Drawing.Color.Transparent
        Me.TotalsTableLayout.ColumnCount = 2
        Me.TotalsTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.0!))
        Me.TotalsTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.0!))
        Me.TotalsTableLayout.Controls.Add(Me.PendingCaptionLabel, 0, 2)
        Me.TotalsTableLayout.Controls.Add(Me.PendingValueLabel, 0, 2)
        Me.TotalsTableLayout.Controls.Add(Me.TotalCaptionLabel, 0, 0)
        Me.TotalsTableLayout.Controls.Add(Me.TotalValueLabel, 1, 0)
        Me.TotalsTableLayout.Controls.Add(Me.Label6, 0, 1)
        Me.TotalsTableLayout.Controls.Add(Me.PaidValueLabel, 1, 1)
        Me.TotalsTableLayout.Location = New System.Drawing.Point(562, 264)
        Me.TotalsTableLayout.Name = "TableLayoutPanel1"
        Me.TotalsTableLayout.RowCount = 3
        Me.TotalsTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TotalsTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TotalsTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TotalsTableLayout.Size = New System.Drawing.Size(183, 69)
        Me.TotalsTableLayout.TabIndex = 426
        '
        'PendingCaptionLabel
        '
        Me.PendingCaptionLabel.AutoSize = True
        Me.PendingCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.PendingCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PendingCaptionLabel.ForeColor = System.Drawing.Color.Maroon
        Me.PendingCaptionLabel.Location = New System.Drawing.Point(3, 47)
        Me.PendingCaptionLabel.Name = "Label7"
        Me.PendingCaptionLabel.Size = New System.Drawing.Size(63, 15)
        Me.PendingCaptionLabel.TabIndex = 86
        Me.PendingCaptionLabel.Text = "Pendiente"
        '
        'PendingValueLabel
        '
        Me.PendingValueLabel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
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
        Me.PendingValueLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.PendingValueLabel.VerMoneda = True
        '
        'TotalCaptionLabel
        '
        Me.TotalCaptionLabel.AutoSize = True
        Me.TotalCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalCaptionLabel.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.TotalCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.TotalCaptionLabel.Location = New System.Drawing.Point(3, 0)
        Me.TotalCaptionLabel.Name = "Label5"
        Me.TotalCaptionLabel.Size = New System.Drawing.Size(69, 21)
        Me.TotalCaptionLabel.TabIndex = 41
        Me.TotalCaptionLabel.Text = "TOTAL"
        '
        'TotalValueLabel
        '
        Me.TotalValueLabel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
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
        Me.TotalValueLabel.VerFechaLimite = New Date(CType(0, Long))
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
        Me.PaidValueLabel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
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
        Me.PaidValueLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.PaidValueLabel.VerMoneda = True
        '
        'WeblinkDetailPanel
        '
        Me.WeblinkDetailPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeblinkDetailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WeblinkDetailPanel.Controls.Add(Me.WeblinkIdLabel)
        Me.WeblinkDetailPanel.Controls.Add(Me.WeblinkMarketLabel)
        Me.WeblinkDetailPanel.Location = New System.Drawing.Point(432, 264)
        Me.WeblinkDetailPanel.Name = "PanelDetalleWeblink"
        Me.WeblinkDetailPanel.Size = New System.Drawing.Size(113, 39)
        Me.WeblinkDetailPanel.TabIndex = 425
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
        'GridPagos
        '
        Me.GridPagos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridPagos.ArribaAbajo = False
        Me.GridPagos.AsignarLayoutEdicion = False
        Me.GridPagos.AsignarLayoutLectura = False
        Me.GridPagos.BloquearEdicion = False
        Me.GridPagos.DataSource = Me.PaymentsBindingSource
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Appearance4.FontData.SizeInPoints = 12.0!
        Me.GridPagos.DisplayLayout.Appearance = Appearance4
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 5
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 7
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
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
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14})
        Me.GridPagos.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridPagos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridPagos.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridPagos.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.GridPagos.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance5.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.BorderColor = System.Drawing.SystemColors.Window
        Me.GridPagos.DisplayLayout.GroupByBox.Appearance = Appearance5
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridPagos.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance6
        Me.GridPagos.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridPagos.DisplayLayout.GroupByBox.Hidden = True
        Appearance7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance7.BackColor2 = System.Drawing.SystemColors.Control
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GridPagos.DisplayLayout.GroupByBox.PromptAppearance = Appearance7
        Me.GridPagos.DisplayLayout.MaxColScrollRegions = 1
        Me.GridPagos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridPagos.DisplayLayout.Override.ActiveCellAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.Khaki
        Me.GridPagos.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Me.GridPagos.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridPagos.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridPagos.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridPagos.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridPagos.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridPagos.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridPagos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridPagos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Me.GridPagos.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Appearance11.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.GridPagos.DisplayLayout.Override.CellAppearance = Appearance11
        Me.GridPagos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.GridPagos.DisplayLayout.Override.CellPadding = 0
        Appearance12.BackColor = System.Drawing.SystemColors.Control
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.GridPagos.DisplayLayout.Override.GroupByRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Appearance13.BackColor2 = System.Drawing.Color.SlateGray
        Appearance13.ForeColor = System.Drawing.Color.Black
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Left
        Me.GridPagos.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.GridPagos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance14.BackColor = System.Drawing.Color.AliceBlue
        Me.GridPagos.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.Lavender
        Appearance15.BorderColor = System.Drawing.Color.Black
        Me.GridPagos.DisplayLayout.Override.RowAppearance = Appearance15
        Me.GridPagos.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridPagos.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridPagos.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridPagos.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridPagos.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GridPagos.DisplayLayout.Override.TemplateAddRowAppearance = Appearance16
        Me.GridPagos.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        Me.GridPagos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridPagos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridPagos.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridPagos.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.GridPagos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridPagos.Location = New System.Drawing.Point(15, 14)
        Me.GridPagos.Name = "GridPagos"
        Me.GridPagos.Size = New System.Drawing.Size(730, 238)
        Me.GridPagos.TabIndex = 64
        '
        'PaymentsBindingSource
        '
        Me.PaymentsBindingSource.DataMember = "Comandas_Pagos"
        Me.PaymentsBindingSource.DataSource = Me.CommandDataSet
        '
        'CommandDataSet
        '
        Me.CommandDataSet.DataSetName = "DsComandas"
        Me.CommandDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TablePaymentsForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(777, 428)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvPagosComanda"
        Me.ShowInTaskbar = False
        Me.Text = "PAGOS DE LA MESA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.TotalsTableLayout.ResumeLayout(False)
        Me.TotalsTableLayout.PerformLayout()
        Me.WeblinkDetailPanel.ResumeLayout(False)
        CType(Me.GridPagos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents GridPagos As CapaUtil.TellaNoGrid
    Friend WithEvents PaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommandDataSet As CapaDatos.DsComandas
    Friend WithEvents CancelPaymentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents WeblinkDetailPanel As Panel
    Friend WithEvents WeblinkIdLabel As Label
    Friend WithEvents WeblinkMarketLabel As Label
    Friend WithEvents TotalsTableLayout As TableLayoutPanel
    Friend WithEvents TotalCaptionLabel As Label
    Friend WithEvents TotalValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As Label
    Friend WithEvents PaidValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PendingCaptionLabel As Label
    Friend WithEvents PendingValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ValidatePaymentButton As CapaUtil.TellaNoBotonSinFoco
End Class
