<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentMethodsForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Comandas_Pagos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdPago")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entregado")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambio")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MetaInfo")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Origen")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago_Destino")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Devolucion")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PaymentsPanel = New System.Windows.Forms.Panel()
        Me.SelectedPendingValue = New CapaUtil.TellaNoLabelFormat()
        Me.SelectedPendingCaption = New System.Windows.Forms.Label()
        Me.PendingTotalValue = New CapaUtil.TellaNoLabelFormat()
        Me.PendingTotalCaption = New System.Windows.Forms.Label()
        Me.CheckPaymentStatusButton = New CapaUtil.TellaNoBotonClick()
        Me.CancelPaymentButton = New CapaUtil.TellaNoBotonClick()
        Me.PaymentsGrid = New CapaUtil.TellaNoGrid()
        Me.PaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommandsDataSet = New CapaDatos.DsComandas()
        Me.PaidTotalValue = New CapaUtil.TellaNoLabelFormat()
        Me.PaidTotalCaption = New System.Windows.Forms.Label()
        Me.PaymentMethod1Amount = New CapaUtil.TellaNoLabelFormat()
        Me.PaymentMethod1Caption = New System.Windows.Forms.Label()
        Me.TotalGroupBox = New System.Windows.Forms.Panel()
        Me.TotalValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalCaptionLabel = New System.Windows.Forms.Label()
        Me.PrinterSelectButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GiftTicketButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CloseDocumentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeliveryNoteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CloseWithoutPrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentMethodsPanel = New System.Windows.Forms.Panel()
        Me.PaymentMethod7Button = New Infragistics.Win.Misc.UltraButton()
        Me.NextButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentMethod6Button = New Infragistics.Win.Misc.UltraButton()
        Me.PreviousButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentMethod5Button = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentMethod4Button = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentMethod1Button = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentMethod3Button = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentMethod2Button = New Infragistics.Win.Misc.UltraButton()
        Me.VatRefundPanel = New System.Windows.Forms.Panel()
        Me.VatRefundClearButton = New CapaUtil.TellaNoBotonClick()
        Me.VatRefundLabel = New System.Windows.Forms.Label()
        Me.VatRefundButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TotalPanel = New System.Windows.Forms.Panel()
        Me.PrinterSelectPanel = New System.Windows.Forms.Panel()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.NoMoreTicketsPanel = New System.Windows.Forms.Panel()
        Me.NoMoreTicketsClearButton = New CapaUtil.TellaNoBotonClick()
        Me.NoMoreTicketsLabel = New System.Windows.Forms.Label()
        Me.NoMoreTicketsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PointsPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.PointsAmountLabel = New System.Windows.Forms.Label()
        Me.PointsTotalLabel = New System.Windows.Forms.Label()
        Me.CustomerNameLabel = New System.Windows.Forms.Label()
        Me.EasyGoBandPanel = New System.Windows.Forms.Panel()
        Me.EasyGoBalanceLabel = New System.Windows.Forms.Label()
        Me.EasyGoBalanceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendEmailLabel = New System.Windows.Forms.Label()
        Me.ReceiptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendEmailButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.IReceiverButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InvoiceDeliveryNoteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LoyaltyPanel = New System.Windows.Forms.Panel()
        Me.LoyaltyClearButton = New CapaUtil.TellaNoBotonClick()
        Me.LoyaltyLabel = New System.Windows.Forms.Label()
        Me.LoyaltyButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PaymentsPanel.SuspendLayout()
        CType(Me.PaymentsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TotalGroupBox.SuspendLayout()
        Me.PaymentMethodsPanel.SuspendLayout()
        Me.VatRefundPanel.SuspendLayout()
        Me.TotalPanel.SuspendLayout()
        Me.PrinterSelectPanel.SuspendLayout()
        Me.NoMoreTicketsPanel.SuspendLayout()
        Me.PointsPanel.SuspendLayout()
        Me.EasyGoBandPanel.SuspendLayout()
        Me.LoyaltyPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.InvoiceDeliveryNoteButton)
        Me.PanelPie.Controls.Add(Me.IReceiverButton)
        Me.PanelPie.Controls.Add(Me.ReceiptButton)
        Me.PanelPie.Controls.Add(Me.SendEmailLabel)
        Me.PanelPie.Controls.Add(Me.SendEmailButton)
        Me.PanelPie.Controls.Add(Me.GiftTicketButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.CloseDocumentButton)
        Me.PanelPie.Controls.Add(Me.CloseWithoutPrintButton)
        Me.PanelPie.Controls.Add(Me.DeleteButton)
        Me.PanelPie.Controls.Add(Me.DeliveryNoteButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 603)
        Me.PanelPie.Size = New System.Drawing.Size(729, 140)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.LoyaltyPanel)
        Me.PanelPpal.Controls.Add(Me.EasyGoBandPanel)
        Me.PanelPpal.Controls.Add(Me.PointsPanel)
        Me.PanelPpal.Controls.Add(Me.NoMoreTicketsPanel)
        Me.PanelPpal.Controls.Add(Me.TotalPanel)
        Me.PanelPpal.Controls.Add(Me.VatRefundPanel)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Controls.Add(Me.PaymentsPanel)
        Me.PanelPpal.Controls.Add(Me.PaymentMethodsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(729, 743)
        Me.PanelPpal.Controls.SetChildIndex(Me.PaymentMethodsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PaymentsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.VatRefundPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TotalPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.NoMoreTicketsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PointsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.EasyGoBandPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LoyaltyPanel, 0)
        '
        'PanelPagos
        '
        Me.PaymentsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PaymentsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentsPanel.Controls.Add(Me.SelectedPendingValue)
        Me.PaymentsPanel.Controls.Add(Me.SelectedPendingCaption)
        Me.PaymentsPanel.Controls.Add(Me.PendingTotalValue)
        Me.PaymentsPanel.Controls.Add(Me.PendingTotalCaption)
        Me.PaymentsPanel.Controls.Add(Me.CheckPaymentStatusButton)
        Me.PaymentsPanel.Controls.Add(Me.CancelPaymentButton)
        Me.PaymentsPanel.Controls.Add(Me.PaymentsGrid)
        Me.PaymentsPanel.Controls.Add(Me.PaidTotalValue)
        Me.PaymentsPanel.Controls.Add(Me.PaidTotalCaption)
        Me.PaymentsPanel.Controls.Add(Me.PaymentMethod1Amount)
        Me.PaymentsPanel.Controls.Add(Me.PaymentMethod1Caption)
        Me.PaymentsPanel.Location = New System.Drawing.Point(403, 358)
        Me.PaymentsPanel.Name = "PanelPagos"
        Me.PaymentsPanel.Size = New System.Drawing.Size(321, 168)
        Me.PaymentsPanel.TabIndex = 19
        '
        'LblFPPendienteSeleccionadoImp
        '
        Me.SelectedPendingValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectedPendingValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectedPendingValue.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedPendingValue.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.SelectedPendingValue.Location = New System.Drawing.Point(174, 94)
        Me.SelectedPendingValue.Name = "LblFPPendienteSeleccionadoImp"
        Me.SelectedPendingValue.Size = New System.Drawing.Size(87, 19)
        Me.SelectedPendingValue.TabIndex = 119
        Me.SelectedPendingValue.Text = "12345678,90 €"
        Me.SelectedPendingValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SelectedPendingValue.Value = New Decimal(New Integer() {1234567890, 0, 0, 131072})
        Me.SelectedPendingValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.SelectedPendingValue.VerFechaLimite = New Date(CType(0, Long))
        Me.SelectedPendingValue.VerMoneda = True
        Me.SelectedPendingValue.Visible = False
        '
        'LblFPPendienteSeleccionadoDes
        '
        Me.SelectedPendingCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectedPendingCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedPendingCaption.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.SelectedPendingCaption.Location = New System.Drawing.Point(7, 94)
        Me.SelectedPendingCaption.Name = "LblFPPendienteSeleccionadoDes"
        Me.SelectedPendingCaption.Size = New System.Drawing.Size(165, 19)
        Me.SelectedPendingCaption.TabIndex = 118
        Me.SelectedPendingCaption.Text = "Pendiente de cobro"
        Me.SelectedPendingCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SelectedPendingCaption.Visible = False
        '
        'LblFPTotalPendienteImp
        '
        Me.PendingTotalValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PendingTotalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PendingTotalValue.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingTotalValue.ForeColor = System.Drawing.Color.Black
        Me.PendingTotalValue.Location = New System.Drawing.Point(174, 142)
        Me.PendingTotalValue.Name = "LblFPTotalPendienteImp"
        Me.PendingTotalValue.Size = New System.Drawing.Size(87, 19)
        Me.PendingTotalValue.TabIndex = 117
        Me.PendingTotalValue.Text = "12345678,90 €"
        Me.PendingTotalValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingTotalValue.Value = New Decimal(New Integer() {1234567890, 0, 0, 131072})
        Me.PendingTotalValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PendingTotalValue.VerFechaLimite = New Date(CType(0, Long))
        Me.PendingTotalValue.VerMoneda = True
        '
        'LblFPTotalPendienteDes
        '
        Me.PendingTotalCaption.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PendingTotalCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingTotalCaption.ForeColor = System.Drawing.Color.Black
        Me.PendingTotalCaption.Location = New System.Drawing.Point(7, 142)
        Me.PendingTotalCaption.Name = "LblFPTotalPendienteDes"
        Me.PendingTotalCaption.Size = New System.Drawing.Size(165, 19)
        Me.PendingTotalCaption.TabIndex = 116
        Me.PendingTotalCaption.Text = "Pendiente"
        Me.PendingTotalCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnCheckEstadoPago
        '
        Me.CheckPaymentStatusButton.BackColor = System.Drawing.Color.Transparent
        Me.CheckPaymentStatusButton.CausesValidation = False
        Me.CheckPaymentStatusButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPaymentStatusButton.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.CheckPaymentStatusButton.Location = New System.Drawing.Point(281, 41)
        Me.CheckPaymentStatusButton.Name = "BtnCheckEstadoPago"
        Me.CheckPaymentStatusButton.Size = New System.Drawing.Size(34, 27)
        Me.CheckPaymentStatusButton.TabIndex = 115
        Me.CheckPaymentStatusButton.TabStop = False
        Me.CheckPaymentStatusButton.Text = "?"
        Me.CheckPaymentStatusButton.UseVisualStyleBackColor = False
        Me.CheckPaymentStatusButton.Visible = False
        '
        'BtnAnularPago
        '
        Me.CancelPaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelPaymentButton.CausesValidation = False
        Me.CancelPaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelPaymentButton.Image = My.Resources.Resources.remove_logo
        Me.CancelPaymentButton.Location = New System.Drawing.Point(281, 5)
        Me.CancelPaymentButton.Name = "BtnAnularPago"
        Me.CancelPaymentButton.Size = New System.Drawing.Size(34, 27)
        Me.CancelPaymentButton.TabIndex = 114
        Me.CancelPaymentButton.TabStop = False
        Me.CancelPaymentButton.UseVisualStyleBackColor = False
        '
        'GridPagos
        '
        Me.PaymentsGrid.ArribaAbajo = False
        Me.PaymentsGrid.AsignarLayoutEdicion = False
        Me.PaymentsGrid.AsignarLayoutLectura = True
        Me.PaymentsGrid.BloquearEdicion = False
        Me.PaymentsGrid.DataSource = Me.PaymentsBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn15.Header.VisiblePosition = 1
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn10.Header.VisiblePosition = 6
        UltraGridColumn11.Header.VisiblePosition = 7
        UltraGridColumn7.Header.VisiblePosition = 8
        UltraGridColumn8.Header.VisiblePosition = 9
        UltraGridColumn9.Header.VisiblePosition = 10
        UltraGridColumn6.Header.VisiblePosition = 11
        UltraGridColumn12.Header.VisiblePosition = 12
        UltraGridColumn13.Header.VisiblePosition = 13
        UltraGridColumn14.Header.VisiblePosition = 14
        UltraGridColumn18.Header.VisiblePosition = 15
        UltraGridColumn19.Header.VisiblePosition = 16
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn15, UltraGridColumn4, UltraGridColumn5, UltraGridColumn10, UltraGridColumn11, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn6, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn18, UltraGridColumn19})
        Me.PaymentsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.PaymentsGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.PaymentsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.PaymentsGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.SlateGray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PaymentsGrid.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.PaymentsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PaymentsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance2
        Appearance33.BackColor = System.Drawing.Color.Lavender
        Appearance33.ForeColor = System.Drawing.Color.Black
        Me.PaymentsGrid.DisplayLayout.Override.RowAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.Color.Lavender
        Me.PaymentsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance34
        Me.PaymentsGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance35.BackColor = System.Drawing.Color.Khaki
        Appearance35.ForeColor = System.Drawing.Color.Black
        Me.PaymentsGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance35
        Me.PaymentsGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PaymentsGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PaymentsGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.PaymentsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance36.BackColor = System.Drawing.Color.SlateGray
        Appearance36.FontData.BoldAsString = "True"
        Appearance36.FontData.Name = "Arial"
        Appearance36.FontData.SizeInPoints = 9.0!
        Appearance36.ForeColor = System.Drawing.Color.White
        Me.PaymentsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance36
        Me.PaymentsGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Deferred
        Me.PaymentsGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.PaymentsGrid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentsGrid.Location = New System.Drawing.Point(7, 5)
        Me.PaymentsGrid.Name = "GridPagos"
        Me.PaymentsGrid.Size = New System.Drawing.Size(272, 87)
        Me.PaymentsGrid.TabIndex = 113
        '
        'PaymentsBindingSource
        '
        Me.PaymentsBindingSource.DataMember = "Comandas_Pagos"
        Me.PaymentsBindingSource.DataSource = Me.CommandsDataSet
        '
        'CommandsDataSet
        '
        Me.CommandsDataSet.DataSetName = "DsComandas"
        Me.CommandsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LblFPTotalPagadoImp
        '
        Me.PaidTotalValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaidTotalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaidTotalValue.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidTotalValue.ForeColor = System.Drawing.Color.Black
        Me.PaidTotalValue.Location = New System.Drawing.Point(174, 120)
        Me.PaidTotalValue.Name = "LblFPTotalPagadoImp"
        Me.PaidTotalValue.Size = New System.Drawing.Size(87, 19)
        Me.PaidTotalValue.TabIndex = 25
        Me.PaidTotalValue.Text = "12345678,90 €"
        Me.PaidTotalValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PaidTotalValue.Value = New Decimal(New Integer() {1234567890, 0, 0, 131072})
        Me.PaidTotalValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PaidTotalValue.VerFechaLimite = New Date(CType(0, Long))
        Me.PaidTotalValue.VerMoneda = True
        '
        'LblFPTotalPagadoDes
        '
        Me.PaidTotalCaption.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaidTotalCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidTotalCaption.ForeColor = System.Drawing.Color.Black
        Me.PaidTotalCaption.Location = New System.Drawing.Point(7, 120)
        Me.PaidTotalCaption.Name = "LblFPTotalPagadoDes"
        Me.PaidTotalCaption.Size = New System.Drawing.Size(165, 19)
        Me.PaidTotalCaption.TabIndex = 24
        Me.PaidTotalCaption.Text = "Pagado"
        Me.PaidTotalCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblFP1Imp
        '
        Me.PaymentMethod1Amount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentMethod1Amount.BackColor = System.Drawing.Color.White
        Me.PaymentMethod1Amount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethod1Amount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod1Amount.ForeColor = System.Drawing.Color.Black
        Me.PaymentMethod1Amount.Location = New System.Drawing.Point(180, 5)
        Me.PaymentMethod1Amount.Name = "LblFP1Imp"
        Me.PaymentMethod1Amount.Size = New System.Drawing.Size(99, 20)
        Me.PaymentMethod1Amount.TabIndex = 21
        Me.PaymentMethod1Amount.Text = "1236,00"
        Me.PaymentMethod1Amount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PaymentMethod1Amount.Value = New Decimal(New Integer() {1236, 0, 0, 0})
        Me.PaymentMethod1Amount.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PaymentMethod1Amount.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblFP1Des
        '
        Me.PaymentMethod1Caption.BackColor = System.Drawing.Color.White
        Me.PaymentMethod1Caption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethod1Caption.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod1Caption.ForeColor = System.Drawing.Color.Black
        Me.PaymentMethod1Caption.Location = New System.Drawing.Point(7, 5)
        Me.PaymentMethod1Caption.Name = "LblFP1Des"
        Me.PaymentMethod1Caption.Size = New System.Drawing.Size(167, 20)
        Me.PaymentMethod1Caption.TabIndex = 18
        Me.PaymentMethod1Caption.Text = "fp"
        Me.PaymentMethod1Caption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxTotal
        '
        Me.TotalGroupBox.BackColor = System.Drawing.Color.Navy
        Me.TotalGroupBox.Controls.Add(Me.TotalValueLabel)
        Me.TotalGroupBox.Controls.Add(Me.TotalCaptionLabel)
        Me.TotalGroupBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.TotalGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.TotalGroupBox.Name = "GroupBoxTotal"
        Me.TotalGroupBox.Size = New System.Drawing.Size(601, 60)
        Me.TotalGroupBox.TabIndex = 20
        '
        'LblTotalImp
        '
        Me.TotalValueLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalValueLabel.BackColor = System.Drawing.Color.White
        Me.TotalValueLabel.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalValueLabel.ForeColor = System.Drawing.Color.Blue
        Me.TotalValueLabel.Location = New System.Drawing.Point(397, 8)
        Me.TotalValueLabel.Name = "LblTotalImp"
        Me.TotalValueLabel.Size = New System.Drawing.Size(191, 44)
        Me.TotalValueLabel.TabIndex = 29
        Me.TotalValueLabel.Text = "98836,00 €"
        Me.TotalValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalValueLabel.Value = New Decimal(New Integer() {9883600, 0, 0, 131072})
        Me.TotalValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalValueLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalValueLabel.VerMoneda = True
        '
        'LblTotalDes
        '
        Me.TotalCaptionLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalCaptionLabel.BackColor = System.Drawing.Color.White
        Me.TotalCaptionLabel.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCaptionLabel.ForeColor = System.Drawing.Color.Blue
        Me.TotalCaptionLabel.Location = New System.Drawing.Point(12, 8)
        Me.TotalCaptionLabel.Name = "LblTotalDes"
        Me.TotalCaptionLabel.Size = New System.Drawing.Size(410, 44)
        Me.TotalCaptionLabel.TabIndex = 28
        Me.TotalCaptionLabel.Text = "TOTAL DOCUMENTO:"
        Me.TotalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FuncionSelecImpre
        '
        Me.PrinterSelectButton.Appearance = Appearance37
        Me.PrinterSelectButton.BackColor = System.Drawing.Color.Transparent
        Me.PrinterSelectButton.ConHover = True
        Me.PrinterSelectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrinterSelectButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.PrinterSelectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterSelectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrinterSelectButton.Image = Nothing
        Me.PrinterSelectButton.Location = New System.Drawing.Point(6, 0)
        Me.PrinterSelectButton.Name = "FuncionSelecImpre"
        Me.PrinterSelectButton.PressedAppearance = Appearance37
        Me.PrinterSelectButton.Size = New System.Drawing.Size(101, 60)
        Me.PrinterSelectButton.TabIndex = 56
        Me.PrinterSelectButton.Text = "Selecc. Impresora"
        Me.PrinterSelectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrinterSelectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FuncionTicketRegalo
        '
        Me.GiftTicketButton.Appearance = Appearance42
        Me.GiftTicketButton.BackColor = System.Drawing.Color.Transparent
        Me.GiftTicketButton.ConHover = True
        Me.GiftTicketButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GiftTicketButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftTicketButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.GiftTicketButton.Image = Nothing
        Me.GiftTicketButton.Location = New System.Drawing.Point(465, 39)
        Me.GiftTicketButton.Name = "FuncionTicketRegalo"
        Me.GiftTicketButton.PressedAppearance = Appearance42
        Me.GiftTicketButton.Size = New System.Drawing.Size(151, 33)
        Me.GiftTicketButton.TabIndex = 55
        Me.GiftTicketButton.Text = "Cerrar Ticket + Regalo"
        Me.GiftTicketButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GiftTicketButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FuncionCancelar
        '
        Me.CancelButton.Appearance = Appearance43
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(29, 11)
        Me.CancelButton.Name = "FuncionCancelar"
        Me.CancelButton.PressedAppearance = Appearance43
        Me.CancelButton.Size = New System.Drawing.Size(151, 33)
        Me.CancelButton.TabIndex = 47
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'FuncionCerrar
        '
        Me.CloseDocumentButton.Appearance = Appearance44
        Me.CloseDocumentButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseDocumentButton.ConHover = True
        Me.CloseDocumentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CloseDocumentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseDocumentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CloseDocumentButton.Image = Nothing
        Me.CloseDocumentButton.Location = New System.Drawing.Point(373, 11)
        Me.CloseDocumentButton.Name = "FuncionCerrar"
        Me.CloseDocumentButton.PressedAppearance = Appearance44
        Me.CloseDocumentButton.Size = New System.Drawing.Size(151, 33)
        Me.CloseDocumentButton.TabIndex = 49
        Me.CloseDocumentButton.Text = "Cerrar Documento"
        Me.CloseDocumentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CloseDocumentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FuncionBorrar
        '
        Me.DeleteButton.Appearance = Appearance45
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.ConHover = True
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeleteButton.Image = Nothing
        Me.DeleteButton.Location = New System.Drawing.Point(547, 55)
        Me.DeleteButton.Name = "FuncionBorrar"
        Me.DeleteButton.PressedAppearance = Appearance45
        Me.DeleteButton.Size = New System.Drawing.Size(151, 33)
        Me.DeleteButton.TabIndex = 54
        Me.DeleteButton.Text = "Borrar"
        Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FuncionAlbaran
        '
        Me.DeliveryNoteButton.Appearance = Appearance46
        Me.DeliveryNoteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryNoteButton.ConHover = True
        Me.DeliveryNoteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeliveryNoteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryNoteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeliveryNoteButton.Image = Nothing
        Me.DeliveryNoteButton.Location = New System.Drawing.Point(547, 11)
        Me.DeliveryNoteButton.Name = "FuncionAlbaran"
        Me.DeliveryNoteButton.PressedAppearance = Appearance46
        Me.DeliveryNoteButton.Size = New System.Drawing.Size(151, 33)
        Me.DeliveryNoteButton.TabIndex = 50
        Me.DeliveryNoteButton.Text = "Albarán"
        Me.DeliveryNoteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeliveryNoteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FuncionCerrarSinImp
        '
        Me.CloseWithoutPrintButton.Appearance = Appearance47
        Me.CloseWithoutPrintButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseWithoutPrintButton.ConHover = True
        Me.CloseWithoutPrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CloseWithoutPrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseWithoutPrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CloseWithoutPrintButton.Image = Nothing
        Me.CloseWithoutPrintButton.Location = New System.Drawing.Point(373, 55)
        Me.CloseWithoutPrintButton.Name = "FuncionCerrarSinImp"
        Me.CloseWithoutPrintButton.PressedAppearance = Appearance47
        Me.CloseWithoutPrintButton.Size = New System.Drawing.Size(151, 33)
        Me.CloseWithoutPrintButton.TabIndex = 53
        Me.CloseWithoutPrintButton.Text = "Cerrar Sin Imprimir"
        Me.CloseWithoutPrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CloseWithoutPrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PanelFormasPago
        '
        Me.PaymentMethodsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PaymentMethodsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod7Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.NextButton)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod6Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PreviousButton)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod5Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod4Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod1Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod3Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod2Button)
        Me.PaymentMethodsPanel.Location = New System.Drawing.Point(6, 82)
        Me.PaymentMethodsPanel.Name = "PanelFormasPago"
        Me.PaymentMethodsPanel.Size = New System.Drawing.Size(391, 491)
        Me.PaymentMethodsPanel.TabIndex = 59
        '
        'BtnFP7
        '
        Me.PaymentMethod7Button.AcceptsFocus = False
        Me.PaymentMethod7Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance48.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod7Button.Appearance = Appearance48
        Me.PaymentMethod7Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod7Button.Location = New System.Drawing.Point(8, 429)
        Me.PaymentMethod7Button.Name = "BtnFP7"
        Me.PaymentMethod7Button.Size = New System.Drawing.Size(322, 45)
        Me.PaymentMethod7Button.TabIndex = 66
        Me.PaymentMethod7Button.Text = "UltraButton7"
        '
        'BtnSiguiente
        '
        Me.NextButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NextButton.Appearance = Appearance49
        Me.NextButton.BackColor = System.Drawing.Color.Transparent
        Me.NextButton.ConHover = True
        Me.NextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.NextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Flecha_Abajo
        Me.NextButton.Image = Nothing
        Me.NextButton.Location = New System.Drawing.Point(336, 433)
        Me.NextButton.Name = "BtnSiguiente"
        Me.NextButton.PressedAppearance = Appearance49
        Me.NextButton.Size = New System.Drawing.Size(47, 43)
        Me.NextButton.TabIndex = 56
        Me.NextButton.Text = Nothing
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Flecha_Abajo
        '
        'BtnFP6
        '
        Me.PaymentMethod6Button.AcceptsFocus = False
        Me.PaymentMethod6Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance50.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod6Button.Appearance = Appearance50
        Me.PaymentMethod6Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod6Button.Location = New System.Drawing.Point(8, 360)
        Me.PaymentMethod6Button.Name = "BtnFP6"
        Me.PaymentMethod6Button.Size = New System.Drawing.Size(322, 45)
        Me.PaymentMethod6Button.TabIndex = 65
        Me.PaymentMethod6Button.Text = "UltraButton6"
        '
        'BtnAnterior
        '
        Me.PreviousButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PreviousButton.Appearance = Appearance51
        Me.PreviousButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousButton.ConHover = True
        Me.PreviousButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.PreviousButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Flecha_Arriba
        Me.PreviousButton.Image = Nothing
        Me.PreviousButton.Location = New System.Drawing.Point(336, 17)
        Me.PreviousButton.Name = "BtnAnterior"
        Me.PreviousButton.PressedAppearance = Appearance51
        Me.PreviousButton.Size = New System.Drawing.Size(47, 43)
        Me.PreviousButton.TabIndex = 55
        Me.PreviousButton.Text = Nothing
        Me.PreviousButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Flecha_Arriba
        '
        'BtnFP5
        '
        Me.PaymentMethod5Button.AcceptsFocus = False
        Me.PaymentMethod5Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance52.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod5Button.Appearance = Appearance52
        Me.PaymentMethod5Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod5Button.Location = New System.Drawing.Point(8, 291)
        Me.PaymentMethod5Button.Name = "BtnFP5"
        Me.PaymentMethod5Button.Size = New System.Drawing.Size(322, 45)
        Me.PaymentMethod5Button.TabIndex = 64
        Me.PaymentMethod5Button.Text = "UltraButton5"
        '
        'BtnFP4
        '
        Me.PaymentMethod4Button.AcceptsFocus = False
        Me.PaymentMethod4Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance53.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod4Button.Appearance = Appearance53
        Me.PaymentMethod4Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod4Button.Location = New System.Drawing.Point(8, 222)
        Me.PaymentMethod4Button.Name = "BtnFP4"
        Me.PaymentMethod4Button.Size = New System.Drawing.Size(322, 45)
        Me.PaymentMethod4Button.TabIndex = 63
        Me.PaymentMethod4Button.Text = "UltraButton4"
        '
        'BtnFP1
        '
        Me.PaymentMethod1Button.AcceptsFocus = False
        Me.PaymentMethod1Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance54.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod1Button.Appearance = Appearance54
        Me.PaymentMethod1Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod1Button.Location = New System.Drawing.Point(8, 15)
        Me.PaymentMethod1Button.Name = "BtnFP1"
        Me.PaymentMethod1Button.Size = New System.Drawing.Size(322, 45)
        Me.PaymentMethod1Button.TabIndex = 60
        Me.PaymentMethod1Button.Text = "FP1"
        '
        'BtnFP3
        '
        Me.PaymentMethod3Button.AcceptsFocus = False
        Me.PaymentMethod3Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance38.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod3Button.Appearance = Appearance38
        Me.PaymentMethod3Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod3Button.Location = New System.Drawing.Point(8, 153)
        Me.PaymentMethod3Button.Name = "BtnFP3"
        Me.PaymentMethod3Button.Size = New System.Drawing.Size(322, 45)
        Me.PaymentMethod3Button.TabIndex = 62
        Me.PaymentMethod3Button.Text = "UltraButton3"
        '
        'BtnFP2
        '
        Me.PaymentMethod2Button.AcceptsFocus = False
        Me.PaymentMethod2Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance39.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod2Button.Appearance = Appearance39
        Me.PaymentMethod2Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod2Button.Location = New System.Drawing.Point(8, 84)
        Me.PaymentMethod2Button.Name = "BtnFP2"
        Me.PaymentMethod2Button.Size = New System.Drawing.Size(322, 45)
        Me.PaymentMethod2Button.TabIndex = 61
        Me.PaymentMethod2Button.Text = "UltraButton2"
        '
        'PanelDevoluIVA
        '
        Me.VatRefundPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.VatRefundPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatRefundPanel.Controls.Add(Me.VatRefundClearButton)
        Me.VatRefundPanel.Controls.Add(Me.VatRefundLabel)
        Me.VatRefundPanel.Controls.Add(Me.VatRefundButton)
        Me.VatRefundPanel.Location = New System.Drawing.Point(403, 531)
        Me.VatRefundPanel.Name = "PanelDevoluIVA"
        Me.VatRefundPanel.Size = New System.Drawing.Size(321, 42)
        Me.VatRefundPanel.TabIndex = 62
        Me.VatRefundPanel.Visible = False
        '
        'BtnDevoluIVABorrar
        '
        Me.VatRefundClearButton.BackColor = System.Drawing.Color.Transparent
        Me.VatRefundClearButton.CausesValidation = False
        Me.VatRefundClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatRefundClearButton.Image = My.Resources.Resources.remove_logo
        Me.VatRefundClearButton.Location = New System.Drawing.Point(273, 10)
        Me.VatRefundClearButton.Name = "BtnDevoluIVABorrar"
        Me.VatRefundClearButton.Size = New System.Drawing.Size(34, 20)
        Me.VatRefundClearButton.TabIndex = 94
        Me.VatRefundClearButton.TabStop = False
        Me.VatRefundClearButton.UseVisualStyleBackColor = False
        '
        'LabelDevoluIVA
        '
        Me.VatRefundLabel.BackColor = System.Drawing.Color.White
        Me.VatRefundLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatRefundLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatRefundLabel.ForeColor = System.Drawing.Color.Black
        Me.VatRefundLabel.Location = New System.Drawing.Point(124, 10)
        Me.VatRefundLabel.Name = "LabelDevoluIVA"
        Me.VatRefundLabel.Size = New System.Drawing.Size(145, 20)
        Me.VatRefundLabel.TabIndex = 57
        Me.VatRefundLabel.Text = "Cliente"
        Me.VatRefundLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnDevoluIVA
        '
        Me.VatRefundButton.Appearance = Appearance55
        Me.VatRefundButton.BackColor = System.Drawing.Color.Transparent
        Me.VatRefundButton.ConHover = True
        Me.VatRefundButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VatRefundButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.VatRefundButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatRefundButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VatRefundButton.Image = Nothing
        Me.VatRefundButton.Location = New System.Drawing.Point(14, 6)
        Me.VatRefundButton.Name = "BtnDevoluIVA"
        Me.VatRefundButton.PressedAppearance = Appearance55
        Me.VatRefundButton.Size = New System.Drawing.Size(102, 29)
        Me.VatRefundButton.TabIndex = 56
        Me.VatRefundButton.Text = "DevoluIVA"
        Me.VatRefundButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VatRefundButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PanelTotal
        '
        Me.TotalPanel.BackColor = System.Drawing.Color.White
        Me.TotalPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPanel.Controls.Add(Me.TotalGroupBox)
        Me.TotalPanel.Controls.Add(Me.PrinterSelectPanel)
        Me.TotalPanel.Location = New System.Drawing.Point(6, 8)
        Me.TotalPanel.Name = "PanelTotal"
        Me.TotalPanel.Padding = New System.Windows.Forms.Padding(3)
        Me.TotalPanel.Size = New System.Drawing.Size(718, 68)
        Me.TotalPanel.TabIndex = 64
        '
        'PanelSelecImpre
        '
        Me.PrinterSelectPanel.Controls.Add(Me.PrinterSelectButton)
        Me.PrinterSelectPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.PrinterSelectPanel.Location = New System.Drawing.Point(604, 3)
        Me.PrinterSelectPanel.Name = "PanelSelecImpre"
        Me.PrinterSelectPanel.Size = New System.Drawing.Size(109, 60)
        Me.PrinterSelectPanel.TabIndex = 67
        '
        'Calculadora
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.White
        Me.Calculator.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(403, 82)
        Me.Calculator.MargenDer = 5
        Me.Calculator.MargenInf = 5
        Me.Calculator.MargenIzq = 5
        Me.Calculator.MargenSup = 5
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(321, 270)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'PanelNoMasTickets
        '
        Me.NoMoreTicketsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.NoMoreTicketsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoMoreTicketsPanel.Controls.Add(Me.NoMoreTicketsClearButton)
        Me.NoMoreTicketsPanel.Controls.Add(Me.NoMoreTicketsLabel)
        Me.NoMoreTicketsPanel.Controls.Add(Me.NoMoreTicketsButton)
        Me.NoMoreTicketsPanel.Location = New System.Drawing.Point(403, 201)
        Me.NoMoreTicketsPanel.Name = "PanelNoMasTickets"
        Me.NoMoreTicketsPanel.Size = New System.Drawing.Size(321, 42)
        Me.NoMoreTicketsPanel.TabIndex = 68
        Me.NoMoreTicketsPanel.Visible = False
        '
        'BtnNoMasTicketsBorrar
        '
        Me.NoMoreTicketsClearButton.BackColor = System.Drawing.Color.Transparent
        Me.NoMoreTicketsClearButton.CausesValidation = False
        Me.NoMoreTicketsClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoMoreTicketsClearButton.Image = My.Resources.Resources.remove_logo
        Me.NoMoreTicketsClearButton.Location = New System.Drawing.Point(273, 10)
        Me.NoMoreTicketsClearButton.Name = "BtnNoMasTicketsBorrar"
        Me.NoMoreTicketsClearButton.Size = New System.Drawing.Size(34, 20)
        Me.NoMoreTicketsClearButton.TabIndex = 94
        Me.NoMoreTicketsClearButton.TabStop = False
        Me.NoMoreTicketsClearButton.UseVisualStyleBackColor = False
        '
        'LabelNoMasTickets
        '
        Me.NoMoreTicketsLabel.BackColor = System.Drawing.Color.White
        Me.NoMoreTicketsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoMoreTicketsLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoMoreTicketsLabel.ForeColor = System.Drawing.Color.Black
        Me.NoMoreTicketsLabel.Location = New System.Drawing.Point(124, 10)
        Me.NoMoreTicketsLabel.Name = "LabelNoMasTickets"
        Me.NoMoreTicketsLabel.Size = New System.Drawing.Size(145, 20)
        Me.NoMoreTicketsLabel.TabIndex = 57
        Me.NoMoreTicketsLabel.Text = "Usuario NMT"
        Me.NoMoreTicketsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnNoMasTickets
        '
        Me.NoMoreTicketsButton.Appearance = Appearance56
        Me.NoMoreTicketsButton.BackColor = System.Drawing.Color.Transparent
        Me.NoMoreTicketsButton.ConHover = True
        Me.NoMoreTicketsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoMoreTicketsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.NoMoreTicketsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoMoreTicketsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoMoreTicketsButton.Image = Nothing
        Me.NoMoreTicketsButton.Location = New System.Drawing.Point(14, 6)
        Me.NoMoreTicketsButton.Name = "BtnNoMasTickets"
        Me.NoMoreTicketsButton.PressedAppearance = Appearance56
        Me.NoMoreTicketsButton.Size = New System.Drawing.Size(102, 29)
        Me.NoMoreTicketsButton.TabIndex = 56
        Me.NoMoreTicketsButton.Text = "NoMasTickets"
        Me.NoMoreTicketsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoMoreTicketsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PanelPuntos
        '
        Me.PointsPanel.BackColor = System.Drawing.Color.Black
        Me.PointsPanel.ColumnCount = 3
        Me.PointsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.39888!))
        Me.PointsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.79109!))
        Me.PointsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.86908!))
        Me.PointsPanel.Controls.Add(Me.PointsAmountLabel, 0, 0)
        Me.PointsPanel.Controls.Add(Me.PointsTotalLabel, 0, 0)
        Me.PointsPanel.Controls.Add(Me.CustomerNameLabel, 0, 0)
        Me.PointsPanel.Location = New System.Drawing.Point(6, 576)
        Me.PointsPanel.Name = "PanelPuntos"
        Me.PointsPanel.RowCount = 1
        Me.PointsPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PointsPanel.Size = New System.Drawing.Size(718, 24)
        Me.PointsPanel.TabIndex = 70
        '
        'LblImpPts
        '
        Me.PointsAmountLabel.BackColor = System.Drawing.Color.Transparent
        Me.PointsAmountLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PointsAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsAmountLabel.ForeColor = System.Drawing.Color.White
        Me.PointsAmountLabel.Location = New System.Drawing.Point(484, 0)
        Me.PointsAmountLabel.Name = "LblImpPts"
        Me.PointsAmountLabel.Size = New System.Drawing.Size(231, 24)
        Me.PointsAmountLabel.TabIndex = 64
        Me.PointsAmountLabel.Text = "IMPORTE PUNTOS: 325.25 EUROS"
        Me.PointsAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPts
        '
        Me.PointsTotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.PointsTotalLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PointsTotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsTotalLabel.ForeColor = System.Drawing.Color.White
        Me.PointsTotalLabel.Location = New System.Drawing.Point(307, 0)
        Me.PointsTotalLabel.Name = "LblPts"
        Me.PointsTotalLabel.Size = New System.Drawing.Size(171, 24)
        Me.PointsTotalLabel.TabIndex = 63
        Me.PointsTotalLabel.Text = "TOTAL PUNTOS: 1563.52"
        Me.PointsTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNomCli
        '
        Me.CustomerNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.CustomerNameLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomerNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameLabel.ForeColor = System.Drawing.Color.White
        Me.CustomerNameLabel.Location = New System.Drawing.Point(3, 0)
        Me.CustomerNameLabel.Name = "LblNomCli"
        Me.CustomerNameLabel.Size = New System.Drawing.Size(298, 24)
        Me.CustomerNameLabel.TabIndex = 62
        Me.CustomerNameLabel.Text = "PEPITO LOS PALOTES GARCIA"
        Me.CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEasyGOband
        '
        Me.EasyGoBandPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.EasyGoBandPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EasyGoBandPanel.Controls.Add(Me.EasyGoBalanceLabel)
        Me.EasyGoBandPanel.Controls.Add(Me.EasyGoBalanceButton)
        Me.EasyGoBandPanel.Location = New System.Drawing.Point(403, 157)
        Me.EasyGoBandPanel.Name = "PanelEasyGOband"
        Me.EasyGoBandPanel.Size = New System.Drawing.Size(321, 42)
        Me.EasyGoBandPanel.TabIndex = 95
        Me.EasyGoBandPanel.Visible = False
        '
        'LabelSaldoEasyGOband
        '
        Me.EasyGoBalanceLabel.BackColor = System.Drawing.Color.White
        Me.EasyGoBalanceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EasyGoBalanceLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyGoBalanceLabel.ForeColor = System.Drawing.Color.Black
        Me.EasyGoBalanceLabel.Location = New System.Drawing.Point(190, 10)
        Me.EasyGoBalanceLabel.Name = "LabelSaldoEasyGOband"
        Me.EasyGoBalanceLabel.Size = New System.Drawing.Size(103, 20)
        Me.EasyGoBalanceLabel.TabIndex = 57
        Me.EasyGoBalanceLabel.Text = "15.00 €"
        Me.EasyGoBalanceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnSaldoEasyGOband
        '
        Me.EasyGoBalanceButton.Appearance = Appearance57
        Me.EasyGoBalanceButton.BackColor = System.Drawing.Color.Transparent
        Me.EasyGoBalanceButton.ConHover = True
        Me.EasyGoBalanceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EasyGoBalanceButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.EasyGoBalanceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyGoBalanceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.EasyGoBalanceButton.Image = Nothing
        Me.EasyGoBalanceButton.Location = New System.Drawing.Point(21, 6)
        Me.EasyGoBalanceButton.Name = "BtnSaldoEasyGOband"
        Me.EasyGoBalanceButton.PressedAppearance = Appearance57
        Me.EasyGoBalanceButton.Size = New System.Drawing.Size(153, 29)
        Me.EasyGoBalanceButton.TabIndex = 56
        Me.EasyGoBalanceButton.Text = "Consulta de Saldo"
        Me.EasyGoBalanceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EasyGoBalanceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LblEnviarEmail
        '
        Me.SendEmailLabel.AutoEllipsis = True
        Me.SendEmailLabel.BackColor = System.Drawing.Color.Green
        Me.SendEmailLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SendEmailLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SendEmailLabel.ForeColor = System.Drawing.Color.White
        Me.SendEmailLabel.Location = New System.Drawing.Point(76, 99)
        Me.SendEmailLabel.Name = "LblEnviarEmail"
        Me.SendEmailLabel.Size = New System.Drawing.Size(104, 33)
        Me.SendEmailLabel.TabIndex = 57
        Me.SendEmailLabel.Text = "Enviar por e-mail"
        Me.SendEmailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendEmailLabel.Visible = False
        '
        'BtnRecever
        '
        Me.ReceiptButton.Appearance = Appearance58
        Me.ReceiptButton.BackColor = System.Drawing.Color.Transparent
        Me.ReceiptButton.ConHover = True
        Me.ReceiptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReceiptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ReceiptButton.Image = My.Resources.Resources.btn_orange
        Me.ReceiptButton.Location = New System.Drawing.Point(201, 99)
        Me.ReceiptButton.Name = "BtnRecever"
        Me.ReceiptButton.PressedAppearance = Appearance58
        Me.ReceiptButton.Size = New System.Drawing.Size(151, 33)
        Me.ReceiptButton.TabIndex = 58
        Me.ReceiptButton.Text = "Tic Recever    "
        Me.ReceiptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReceiptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.ReceiptButton.Visible = False
        '
        'BtnEnviarEmail
        '
        Me.SendEmailButton.Appearance = Appearance59
        Me.SendEmailButton.BackColor = System.Drawing.Color.Transparent
        Me.SendEmailButton.ConHover = True
        Me.SendEmailButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendEmailButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendEmailButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SendEmailButton.Image = My.Resources.Resources.flag_jp_small
        Me.SendEmailButton.Location = New System.Drawing.Point(29, 99)
        Me.SendEmailButton.Name = "BtnEnviarEmail"
        Me.SendEmailButton.PressedAppearance = Appearance59
        Me.SendEmailButton.Size = New System.Drawing.Size(41, 33)
        Me.SendEmailButton.TabIndex = 56
        Me.SendEmailButton.Text = Nothing
        Me.SendEmailButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendEmailButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.SendEmailButton.Visible = False
        '
        'BtniRecever
        '
        Me.IReceiverButton.Appearance = Appearance60
        Me.IReceiverButton.BackColor = System.Drawing.Color.Transparent
        Me.IReceiverButton.ConHover = True
        Me.IReceiverButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.IReceiverButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IReceiverButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.IReceiverButton.Image = My.Resources.Resources.flag_rusia_small
        Me.IReceiverButton.Location = New System.Drawing.Point(373, 99)
        Me.IReceiverButton.Name = "BtniRecever"
        Me.IReceiverButton.PressedAppearance = Appearance60
        Me.IReceiverButton.Size = New System.Drawing.Size(151, 33)
        Me.IReceiverButton.TabIndex = 59
        Me.IReceiverButton.Text = "Fra iRecever   "
        Me.IReceiverButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IReceiverButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.IReceiverButton.Visible = False
        '
        'FuncionFacturaAlbaran
        '
        Me.InvoiceDeliveryNoteButton.Appearance = Appearance61
        Me.InvoiceDeliveryNoteButton.BackColor = System.Drawing.Color.Transparent
        Me.InvoiceDeliveryNoteButton.ConHover = True
        Me.InvoiceDeliveryNoteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InvoiceDeliveryNoteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDeliveryNoteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.InvoiceDeliveryNoteButton.Image = Nothing
        Me.InvoiceDeliveryNoteButton.Location = New System.Drawing.Point(201, 55)
        Me.InvoiceDeliveryNoteButton.Name = "FuncionFacturaAlbaran"
        Me.InvoiceDeliveryNoteButton.PressedAppearance = Appearance61
        Me.InvoiceDeliveryNoteButton.Size = New System.Drawing.Size(151, 33)
        Me.InvoiceDeliveryNoteButton.TabIndex = 60
        Me.InvoiceDeliveryNoteButton.Text = "Factura de Albarán"
        Me.InvoiceDeliveryNoteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InvoiceDeliveryNoteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PanelLoyalty
        '
        Me.LoyaltyPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LoyaltyPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoyaltyPanel.Controls.Add(Me.LoyaltyClearButton)
        Me.LoyaltyPanel.Controls.Add(Me.LoyaltyLabel)
        Me.LoyaltyPanel.Controls.Add(Me.LoyaltyButton)
        Me.LoyaltyPanel.Location = New System.Drawing.Point(403, 245)
        Me.LoyaltyPanel.Name = "PanelLoyalty"
        Me.LoyaltyPanel.Size = New System.Drawing.Size(321, 42)
        Me.LoyaltyPanel.TabIndex = 95
        Me.LoyaltyPanel.Visible = False
        '
        'BtnLoyaltyBorrar
        '
        Me.LoyaltyClearButton.BackColor = System.Drawing.Color.Transparent
        Me.LoyaltyClearButton.CausesValidation = False
        Me.LoyaltyClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoyaltyClearButton.Image = My.Resources.Resources.remove_logo
        Me.LoyaltyClearButton.Location = New System.Drawing.Point(273, 10)
        Me.LoyaltyClearButton.Name = "BtnLoyaltyBorrar"
        Me.LoyaltyClearButton.Size = New System.Drawing.Size(34, 20)
        Me.LoyaltyClearButton.TabIndex = 94
        Me.LoyaltyClearButton.TabStop = False
        Me.LoyaltyClearButton.UseVisualStyleBackColor = False
        '
        'LabelLoyalty
        '
        Me.LoyaltyLabel.BackColor = System.Drawing.Color.White
        Me.LoyaltyLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoyaltyLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoyaltyLabel.ForeColor = System.Drawing.Color.Black
        Me.LoyaltyLabel.Location = New System.Drawing.Point(104, 10)
        Me.LoyaltyLabel.Name = "LabelLoyalty"
        Me.LoyaltyLabel.Size = New System.Drawing.Size(165, 20)
        Me.LoyaltyLabel.TabIndex = 57
        Me.LoyaltyLabel.Text = "Usuario Zerosix"
        Me.LoyaltyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnLoyalty
        '
        Me.LoyaltyButton.Appearance = Appearance62
        Me.LoyaltyButton.BackColor = System.Drawing.Color.Transparent
        Me.LoyaltyButton.ConHover = True
        Me.LoyaltyButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoyaltyButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.LoyaltyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoyaltyButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoyaltyButton.Image = Nothing
        Me.LoyaltyButton.Location = New System.Drawing.Point(14, 6)
        Me.LoyaltyButton.Name = "BtnLoyalty"
        Me.LoyaltyButton.PressedAppearance = Appearance62
        Me.LoyaltyButton.Size = New System.Drawing.Size(82, 29)
        Me.LoyaltyButton.TabIndex = 56
        Me.LoyaltyButton.Text = "Zerosix"
        Me.LoyaltyButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoyaltyButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PaymentMethodsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 743)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(400, 180)
        Me.Name = "FormTpvFormasDePago_v32"
        Me.ShowInTaskbar = False
        Me.Text = ""
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PaymentsPanel.ResumeLayout(False)
        CType(Me.PaymentsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TotalGroupBox.ResumeLayout(False)
        Me.PaymentMethodsPanel.ResumeLayout(False)
        Me.VatRefundPanel.ResumeLayout(False)
        Me.TotalPanel.ResumeLayout(False)
        Me.PrinterSelectPanel.ResumeLayout(False)
        Me.NoMoreTicketsPanel.ResumeLayout(False)
        Me.PointsPanel.ResumeLayout(False)
        Me.EasyGoBandPanel.ResumeLayout(False)
        Me.LoyaltyPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents PaymentsPanel As System.Windows.Forms.Panel
    Friend WithEvents PaidTotalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaidTotalCaption As System.Windows.Forms.Label
    Friend WithEvents TotalGroupBox As System.Windows.Forms.Panel
    Friend WithEvents TotalValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalCaptionLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CloseDocumentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeliveryNoteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CloseWithoutPrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PaymentMethodsPanel As System.Windows.Forms.Panel
    Friend WithEvents PaymentMethod1Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod2Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod3Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod4Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod5Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod6Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod7Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GiftTicketButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VatRefundButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VatRefundPanel As System.Windows.Forms.Panel
    Friend WithEvents VatRefundLabel As System.Windows.Forms.Label
    Friend WithEvents VatRefundClearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TotalPanel As System.Windows.Forms.Panel
    Friend WithEvents NoMoreTicketsPanel As System.Windows.Forms.Panel
    Friend WithEvents NoMoreTicketsClearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents NoMoreTicketsLabel As System.Windows.Forms.Label
    Friend WithEvents NoMoreTicketsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrinterSelectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrinterSelectPanel As System.Windows.Forms.Panel
    Friend WithEvents PointsPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PointsAmountLabel As System.Windows.Forms.Label
    Friend WithEvents PointsTotalLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents EasyGoBandPanel As System.Windows.Forms.Panel
    Friend WithEvents EasyGoBalanceLabel As System.Windows.Forms.Label
    Friend WithEvents EasyGoBalanceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendEmailButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendEmailLabel As System.Windows.Forms.Label
    Friend WithEvents ReceiptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents IReceiverButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InvoiceDeliveryNoteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PaymentMethod1Amount As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaymentMethod1Caption As System.Windows.Forms.Label
    Friend WithEvents PaymentsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CommandsDataSet As CapaDatos.DsComandas
    Friend WithEvents PaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CancelPaymentButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CheckPaymentStatusButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PendingTotalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PendingTotalCaption As System.Windows.Forms.Label
    Friend WithEvents SelectedPendingValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SelectedPendingCaption As System.Windows.Forms.Label
    Friend WithEvents LoyaltyPanel As System.Windows.Forms.Panel
    Friend WithEvents LoyaltyClearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LoyaltyLabel As System.Windows.Forms.Label
    Friend WithEvents LoyaltyButton As CapaUtil.TellaNoBotonSinFoco
End Class
