<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BackOfficeTestForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Camarero")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ClientCodeInput = New System.Windows.Forms.TextBox()
        Me.ClientCodeCaption = New System.Windows.Forms.Label()
        Me.DeliverySeriesCaption = New System.Windows.Forms.Label()
        Me.DeliverySeriesInput = New System.Windows.Forms.TextBox()
        Me.SeriesCaption = New System.Windows.Forms.Label()
        Me.InvoiceSeriesInput = New System.Windows.Forms.TextBox()
        Me.DeliveryControlSeriesCaption = New System.Windows.Forms.Label()
        Me.DeliveryControlSeriesInput1 = New System.Windows.Forms.TextBox()
        Me.DeliveryControlSeriesInput2 = New System.Windows.Forms.TextBox()
        Me.DeliveryControlSeriesInput3 = New System.Windows.Forms.TextBox()
        Me.InvoiceControlSeriesInput3 = New System.Windows.Forms.TextBox()
        Me.InvoiceControlSeriesInput2 = New System.Windows.Forms.TextBox()
        Me.InvoiceControlSeriesCaption = New System.Windows.Forms.Label()
        Me.InvoiceControlSeriesInput1 = New System.Windows.Forms.TextBox()
        Me.ResultMessageCaption = New System.Windows.Forms.Label()
        Me.PdfEmailButton = New System.Windows.Forms.Button()
        Me.PrintWebPdfButton = New System.Windows.Forms.Button()
        Me.PresenceControlButton = New System.Windows.Forms.Button()
        Me.ReportNumberCaption = New System.Windows.Forms.Label()
        Me.ReportNumberInput = New System.Windows.Forms.TextBox()
        Me.RenumberPresenceButton = New System.Windows.Forms.Button()
        Me.CreatePresenceMovesButton = New System.Windows.Forms.Button()
        Me.WeblinkSalesExportButton = New System.Windows.Forms.Button()
        Me.TypeCodesCaption = New System.Windows.Forms.Label()
        Me.TypeInput = New System.Windows.Forms.TextBox()
        Me.CreditQueryButton = New System.Windows.Forms.Button()
        Me.AllalorPricesButton = New System.Windows.Forms.Button()
        Me.ResultTextInput = New System.Windows.Forms.TextBox()
        Me.CancellationReportButton = New System.Windows.Forms.Button()
        Me.DeleteInvoicesButton = New System.Windows.Forms.Button()
        Me.BalanceCaption = New System.Windows.Forms.Label()
        Me.CreateDeliveryNotesButton = New System.Windows.Forms.Button()
        Me.WeblinkSubLinesExportButton = New System.Windows.Forms.Button()
        Me.SearchDocumentsButton = New System.Windows.Forms.Button()
        Me.ReadBalancesButton = New System.Windows.Forms.Button()
        Me.BalanceSummaryButton = New System.Windows.Forms.Button()
        Me.Sage200TransferButton = New System.Windows.Forms.Button()
        Me.VatChangeConfigButton = New System.Windows.Forms.Button()
        Me.QuickReservationsButton = New System.Windows.Forms.Button()
        Me.MainGroupBox = New System.Windows.Forms.GroupBox()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.OrdersGrid = New CapaUtil.TellaNoGrid()
        Me.ProvinceLabelControl = New CapaUtil.TellaNoLabelAsociado()
        Me.TownLabelControl = New CapaUtil.TellaNoLabelAsociado()
        Me.PostalCodeLabelControl = New CapaUtil.TellaNoLabelAsociado()
        Me.Address2LabelControl = New CapaUtil.TellaNoLabelAsociado()
        Me.Address1LabelControl = New CapaUtil.TellaNoLabelAsociado()
        Me.NameLabelControl = New CapaUtil.TellaNoLabelAsociado()
        Me.ClientCodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.OrderNumberEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ClientMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.ClientSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CodeSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ClientCodeLabel = New System.Windows.Forms.Label()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.SpecialReportsButton = New System.Windows.Forms.Button()
        Me.SepaTransfersButton = New System.Windows.Forms.Button()
        Me.PaymentMethodsButton = New System.Windows.Forms.Button()
        Me.TransfersButton = New System.Windows.Forms.Button()
        Me.PurchasePaymentsButton = New System.Windows.Forms.Button()
        Me.ExpenseTypesButton = New System.Windows.Forms.Button()
        Me.ExpensesButton = New System.Windows.Forms.Button()
        Me.BackOfficeGroupBox = New System.Windows.Forms.GroupBox()
        Me.CloseTpvButton = New System.Windows.Forms.Button()
        Me.AutoInvoiceButton = New System.Windows.Forms.Button()
        Me.GetRoomButton = New System.Windows.Forms.Button()
        Me.PostDocumentButton = New System.Windows.Forms.Button()
        Me.GetServicesButton = New System.Windows.Forms.Button()
        Me.UpdateDbFieldsButton = New System.Windows.Forms.Button()
        Me.WizardButton = New System.Windows.Forms.Button()
        Me.ShiftButton1 = New System.Windows.Forms.Button()
        Me.FinalTimeLabel1 = New System.Windows.Forms.Label()
        Me.InitialTimeLabel1 = New System.Windows.Forms.Label()
        Me.ShiftButton2 = New System.Windows.Forms.Button()
        Me.FinalTimeLabel2 = New System.Windows.Forms.Label()
        Me.InitialTimeLabel2 = New System.Windows.Forms.Label()
        Me.ShiftButton3 = New System.Windows.Forms.Button()
        Me.ShiftButton4 = New System.Windows.Forms.Button()
        Me.ShiftButton5 = New System.Windows.Forms.Button()
        Me.ShiftButton6 = New System.Windows.Forms.Button()
        Me.ShiftButton7 = New System.Windows.Forms.Button()
        Me.ShiftButton8 = New System.Windows.Forms.Button()
        Me.ShiftButton9 = New System.Windows.Forms.Button()
        Me.ShiftButton10 = New System.Windows.Forms.Button()
        Me.ShiftButton11 = New System.Windows.Forms.Button()
        Me.ShiftButton12 = New System.Windows.Forms.Button()
        Me.ShiftButton13 = New System.Windows.Forms.Button()
        Me.ShiftButton14 = New System.Windows.Forms.Button()
        Me.ShiftButton15 = New System.Windows.Forms.Button()
        Me.ShiftButton16 = New System.Windows.Forms.Button()
        Me.FinalTimeLabel3 = New System.Windows.Forms.Label()
        Me.InitialTimeLabel3 = New System.Windows.Forms.Label()
        Me.VerifyFileButton = New System.Windows.Forms.Button()
        Me.LastDocumentsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.WithBalanceCheck = New CapaUtil.TellaNoEditorCheck()
        Me.DocumentsGrid = New CapaUtil.TellaNoGrid()
        Me.GenerateVValleyButton = New System.Windows.Forms.Button()
        Me.MainGroupBox.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.OrdersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackOfficeGroupBox.SuspendLayout()
        CType(Me.DocumentsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClientCodeInput
        '
        Me.ClientCodeInput.Location = New System.Drawing.Point(15, 35)
        Me.ClientCodeInput.Name = "Cliente"
        Me.ClientCodeInput.Size = New System.Drawing.Size(100, 20)
        Me.ClientCodeInput.TabIndex = 99
        '
        'ClientCodeCaption
        '
        Me.ClientCodeCaption.Location = New System.Drawing.Point(12, 9)
        Me.ClientCodeCaption.Name = "Label1"
        Me.ClientCodeCaption.Size = New System.Drawing.Size(96, 23)
        Me.ClientCodeCaption.TabIndex = 100
        Me.ClientCodeCaption.Text = "Código Cliente"
        Me.ClientCodeCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeliverySeriesCaption
        '
        Me.DeliverySeriesCaption.Location = New System.Drawing.Point(12, 58)
        Me.DeliverySeriesCaption.Name = "Label2"
        Me.DeliverySeriesCaption.Size = New System.Drawing.Size(96, 23)
        Me.DeliverySeriesCaption.TabIndex = 102
        Me.DeliverySeriesCaption.Text = "Serie Albaranes"
        Me.DeliverySeriesCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeliverySeriesInput
        '
        Me.DeliverySeriesInput.Location = New System.Drawing.Point(15, 84)
        Me.DeliverySeriesInput.Name = "SerieAlb"
        Me.DeliverySeriesInput.Size = New System.Drawing.Size(100, 20)
        Me.DeliverySeriesInput.TabIndex = 101
        '
        'SeriesCaption
        '
        Me.SeriesCaption.Location = New System.Drawing.Point(745, 285)
        Me.SeriesCaption.Name = "Label3"
        Me.SeriesCaption.Size = New System.Drawing.Size(96, 23)
        Me.SeriesCaption.TabIndex = 104
        Me.SeriesCaption.Text = "Serie"
        Me.SeriesCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InvoiceSeriesInput
        '
        Me.InvoiceSeriesInput.Location = New System.Drawing.Point(748, 311)
        Me.InvoiceSeriesInput.Name = "SerieFac"
        Me.InvoiceSeriesInput.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceSeriesInput.TabIndex = 103
        '
        'DeliveryControlSeriesCaption
        '
        Me.DeliveryControlSeriesCaption.Location = New System.Drawing.Point(12, 120)
        Me.DeliveryControlSeriesCaption.Name = "Label4"
        Me.DeliveryControlSeriesCaption.Size = New System.Drawing.Size(124, 23)
        Me.DeliveryControlSeriesCaption.TabIndex = 106
        Me.DeliveryControlSeriesCaption.Text = "Series Control Albaranes"
        Me.DeliveryControlSeriesCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeliveryControlSeriesInput1
        '
        Me.DeliveryControlSeriesInput1.Location = New System.Drawing.Point(15, 146)
        Me.DeliveryControlSeriesInput1.Name = "SerieControlAlb1"
        Me.DeliveryControlSeriesInput1.Size = New System.Drawing.Size(100, 20)
        Me.DeliveryControlSeriesInput1.TabIndex = 105
        '
        'DeliveryControlSeriesInput2
        '
        Me.DeliveryControlSeriesInput2.Location = New System.Drawing.Point(15, 172)
        Me.DeliveryControlSeriesInput2.Name = "SerieControlAlb2"
        Me.DeliveryControlSeriesInput2.Size = New System.Drawing.Size(100, 20)
        Me.DeliveryControlSeriesInput2.TabIndex = 107
        '
        'DeliveryControlSeriesInput3
        '
        Me.DeliveryControlSeriesInput3.Location = New System.Drawing.Point(15, 198)
        Me.DeliveryControlSeriesInput3.Name = "SerieControlAlb3"
        Me.DeliveryControlSeriesInput3.Size = New System.Drawing.Size(100, 20)
        Me.DeliveryControlSeriesInput3.TabIndex = 108
        '
        'InvoiceControlSeriesInput3
        '
        Me.InvoiceControlSeriesInput3.Location = New System.Drawing.Point(156, 198)
        Me.InvoiceControlSeriesInput3.Name = "SerieControlFac3"
        Me.InvoiceControlSeriesInput3.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceControlSeriesInput3.TabIndex = 112
        '
        'InvoiceControlSeriesInput2
        '
        Me.InvoiceControlSeriesInput2.Location = New System.Drawing.Point(156, 172)
        Me.InvoiceControlSeriesInput2.Name = "SerieControlFac2"
        Me.InvoiceControlSeriesInput2.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceControlSeriesInput2.TabIndex = 111
        '
        'InvoiceControlSeriesCaption
        '
        Me.InvoiceControlSeriesCaption.Location = New System.Drawing.Point(153, 120)
        Me.InvoiceControlSeriesCaption.Name = "Label5"
        Me.InvoiceControlSeriesCaption.Size = New System.Drawing.Size(126, 23)
        Me.InvoiceControlSeriesCaption.TabIndex = 110
        Me.InvoiceControlSeriesCaption.Text = "Series Control Facturas"
        Me.InvoiceControlSeriesCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InvoiceControlSeriesInput1
        '
        Me.InvoiceControlSeriesInput1.Location = New System.Drawing.Point(156, 146)
        Me.InvoiceControlSeriesInput1.Name = "SerieControlFac1"
        Me.InvoiceControlSeriesInput1.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceControlSeriesInput1.TabIndex = 109
        '
        'ResultMessageCaption
        '
        Me.ResultMessageCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultMessageCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultMessageCaption.Location = New System.Drawing.Point(58, 615)
        Me.ResultMessageCaption.Name = "MsgResultado"
        Me.ResultMessageCaption.Size = New System.Drawing.Size(304, 19)
        Me.ResultMessageCaption.TabIndex = 114
        Me.ResultMessageCaption.Text = "Series Control Facturas"
        Me.ResultMessageCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PdfEmailButton
        '
        Me.PdfEmailButton.Location = New System.Drawing.Point(302, 543)
        Me.PdfEmailButton.Name = "BtnPDF"
        Me.PdfEmailButton.Size = New System.Drawing.Size(180, 40)
        Me.PdfEmailButton.TabIndex = 117
        Me.PdfEmailButton.Text = "Pdf + Email"
        Me.PdfEmailButton.UseVisualStyleBackColor = True
        '
        'PrintWebPdfButton
        '
        Me.PrintWebPdfButton.Location = New System.Drawing.Point(298, 135)
        Me.PrintWebPdfButton.Name = "Button1"
        Me.PrintWebPdfButton.Size = New System.Drawing.Size(180, 40)
        Me.PrintWebPdfButton.TabIndex = 119
        Me.PrintWebPdfButton.Text = "Imprimir PDF Web"
        Me.PrintWebPdfButton.UseVisualStyleBackColor = True
        '
        'PresenceControlButton
        '
        Me.PresenceControlButton.Location = New System.Drawing.Point(525, 523)
        Me.PresenceControlButton.Name = "Button2"
        Me.PresenceControlButton.Size = New System.Drawing.Size(180, 40)
        Me.PresenceControlButton.TabIndex = 120
        Me.PresenceControlButton.Text = "Control Presencia"
        Me.PresenceControlButton.UseVisualStyleBackColor = True
        '
        'ReportNumberCaption
        '
        Me.ReportNumberCaption.Location = New System.Drawing.Point(299, 81)
        Me.ReportNumberCaption.Name = "Label6"
        Me.ReportNumberCaption.Size = New System.Drawing.Size(96, 23)
        Me.ReportNumberCaption.TabIndex = 122
        Me.ReportNumberCaption.Text = "Número Informe"
        Me.ReportNumberCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReportNumberInput
        '
        Me.ReportNumberInput.Location = New System.Drawing.Point(298, 107)
        Me.ReportNumberInput.Name = "NumInforme"
        Me.ReportNumberInput.Size = New System.Drawing.Size(100, 20)
        Me.ReportNumberInput.TabIndex = 121
        '
        'RenumberPresenceButton
        '
        Me.RenumberPresenceButton.Location = New System.Drawing.Point(140, 15)
        Me.RenumberPresenceButton.Name = "Button3"
        Me.RenumberPresenceButton.Size = New System.Drawing.Size(180, 40)
        Me.RenumberPresenceButton.TabIndex = 123
        Me.RenumberPresenceButton.Text = "Renumerar Control Presencia"
        Me.RenumberPresenceButton.UseVisualStyleBackColor = True
        '
        'CreatePresenceMovesButton
        '
        Me.CreatePresenceMovesButton.Location = New System.Drawing.Point(525, 477)
        Me.CreatePresenceMovesButton.Name = "Button4"
        Me.CreatePresenceMovesButton.Size = New System.Drawing.Size(180, 40)
        Me.CreatePresenceMovesButton.TabIndex = 124
        Me.CreatePresenceMovesButton.Text = "Crear Movimientos CP Welrerel"
        Me.CreatePresenceMovesButton.UseVisualStyleBackColor = True
        '
        'WeblinkSalesExportButton
        '
        Me.WeblinkSalesExportButton.Location = New System.Drawing.Point(748, 24)
        Me.WeblinkSalesExportButton.Name = "Button5"
        Me.WeblinkSalesExportButton.Size = New System.Drawing.Size(180, 40)
        Me.WeblinkSalesExportButton.TabIndex = 125
        Me.WeblinkSalesExportButton.Text = "Exportación de ventas Weblink"
        Me.WeblinkSalesExportButton.UseVisualStyleBackColor = True
        '
        'TypeCodesCaption
        '
        Me.TypeCodesCaption.Location = New System.Drawing.Point(611, 81)
        Me.TypeCodesCaption.Name = "Label7"
        Me.TypeCodesCaption.Size = New System.Drawing.Size(296, 23)
        Me.TypeCodesCaption.TabIndex = 127
        Me.TypeCodesCaption.Text = "TB=1 / TM=2 / FM=3 / FA=4 / FR=5 / AL=6 / ALBGes=7 / "
        Me.TypeCodesCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TypeInput
        '
        Me.TypeInput.Location = New System.Drawing.Point(653, 107)
        Me.TypeInput.Name = "Tipo"
        Me.TypeInput.Size = New System.Drawing.Size(100, 20)
        Me.TypeInput.TabIndex = 128
        Me.TypeInput.Text = "1"
        '
        'CreditQueryButton
        '
        Me.CreditQueryButton.Location = New System.Drawing.Point(326, 15)
        Me.CreditQueryButton.Name = "Button6"
        Me.CreditQueryButton.Size = New System.Drawing.Size(180, 40)
        Me.CreditQueryButton.TabIndex = 406
        Me.CreditQueryButton.Text = "Consulta de crédito"
        Me.CreditQueryButton.UseVisualStyleBackColor = True
        '
        'AllalorPricesButton
        '
        Me.AllalorPricesButton.Location = New System.Drawing.Point(298, 183)
        Me.AllalorPricesButton.Name = "Button7"
        Me.AllalorPricesButton.Size = New System.Drawing.Size(180, 40)
        Me.AllalorPricesButton.TabIndex = 407
        Me.AllalorPricesButton.Text = "Precios Allalor"
        Me.AllalorPricesButton.UseVisualStyleBackColor = True
        '
        'ResultTextInput
        '
        Me.ResultTextInput.Location = New System.Drawing.Point(242, 243)
        Me.ResultTextInput.Multiline = True
        Me.ResultTextInput.Name = "TextBox1"
        Me.ResultTextInput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ResultTextInput.Size = New System.Drawing.Size(342, 191)
        Me.ResultTextInput.TabIndex = 408
        '
        'CancellationReportButton
        '
        Me.CancellationReportButton.Location = New System.Drawing.Point(727, 615)
        Me.CancellationReportButton.Name = "Button9"
        Me.CancellationReportButton.Size = New System.Drawing.Size(180, 40)
        Me.CancellationReportButton.TabIndex = 410
        Me.CancellationReportButton.Text = "Rapport Anulaciones"
        Me.CancellationReportButton.UseVisualStyleBackColor = True
        '
        'DeleteInvoicesButton
        '
        Me.DeleteInvoicesButton.Location = New System.Drawing.Point(748, 232)
        Me.DeleteInvoicesButton.Name = "Button10"
        Me.DeleteInvoicesButton.Size = New System.Drawing.Size(180, 40)
        Me.DeleteInvoicesButton.TabIndex = 411
        Me.DeleteInvoicesButton.Text = "Borrar Facturas"
        Me.DeleteInvoicesButton.UseVisualStyleBackColor = True
        '
        'BalanceCaption
        '
        Me.BalanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BalanceCaption.Location = New System.Drawing.Point(745, 351)
        Me.BalanceCaption.Name = "Label8"
        Me.BalanceCaption.Size = New System.Drawing.Size(183, 25)
        Me.BalanceCaption.TabIndex = 413
        '
        'CreateDeliveryNotesButton
        '
        Me.CreateDeliveryNotesButton.Location = New System.Drawing.Point(727, 667)
        Me.CreateDeliveryNotesButton.Name = "Button8"
        Me.CreateDeliveryNotesButton.Size = New System.Drawing.Size(180, 40)
        Me.CreateDeliveryNotesButton.TabIndex = 414
        Me.CreateDeliveryNotesButton.Text = "Crear Albaranes"
        Me.CreateDeliveryNotesButton.UseVisualStyleBackColor = True
        '
        'WeblinkSubLinesExportButton
        '
        Me.WeblinkSubLinesExportButton.Location = New System.Drawing.Point(562, 24)
        Me.WeblinkSubLinesExportButton.Name = "Button11"
        Me.WeblinkSubLinesExportButton.Size = New System.Drawing.Size(180, 40)
        Me.WeblinkSubLinesExportButton.TabIndex = 415
        Me.WeblinkSubLinesExportButton.Text = "Exportación SubLineas Documentos Weblink"
        Me.WeblinkSubLinesExportButton.UseVisualStyleBackColor = True
        '
        'SearchDocumentsButton
        '
        Me.SearchDocumentsButton.Location = New System.Drawing.Point(484, 146)
        Me.SearchDocumentsButton.Name = "Button12"
        Me.SearchDocumentsButton.Size = New System.Drawing.Size(180, 40)
        Me.SearchDocumentsButton.TabIndex = 416
        Me.SearchDocumentsButton.Text = "Buscar documentos"
        Me.SearchDocumentsButton.UseVisualStyleBackColor = True
        '
        'ReadBalancesButton
        '
        Me.ReadBalancesButton.Location = New System.Drawing.Point(404, 654)
        Me.ReadBalancesButton.Name = "Button13"
        Me.ReadBalancesButton.Size = New System.Drawing.Size(131, 40)
        Me.ReadBalancesButton.TabIndex = 417
        Me.ReadBalancesButton.Text = "Leer Saldos"
        Me.ReadBalancesButton.UseVisualStyleBackColor = True
        '
        'BalanceSummaryButton
        '
        Me.BalanceSummaryButton.Location = New System.Drawing.Point(541, 654)
        Me.BalanceSummaryButton.Name = "Button14"
        Me.BalanceSummaryButton.Size = New System.Drawing.Size(131, 40)
        Me.BalanceSummaryButton.TabIndex = 418
        Me.BalanceSummaryButton.Text = "Resumen Saldos"
        Me.BalanceSummaryButton.UseVisualStyleBackColor = True
        '
        'Sage200TransferButton
        '
        Me.Sage200TransferButton.Location = New System.Drawing.Point(12, 276)
        Me.Sage200TransferButton.Name = "Button15"
        Me.Sage200TransferButton.Size = New System.Drawing.Size(131, 40)
        Me.Sage200TransferButton.TabIndex = 419
        Me.Sage200TransferButton.Text = "Traspaso Sage200"
        Me.Sage200TransferButton.UseVisualStyleBackColor = True
        '
        'VatChangeConfigButton
        '
        Me.VatChangeConfigButton.Location = New System.Drawing.Point(58, 654)
        Me.VatChangeConfigButton.Name = "Button16"
        Me.VatChangeConfigButton.Size = New System.Drawing.Size(131, 40)
        Me.VatChangeConfigButton.TabIndex = 420
        Me.VatChangeConfigButton.Text = "Config. Cambio IVA"
        Me.VatChangeConfigButton.UseVisualStyleBackColor = True
        '
        'QuickReservationsButton
        '
        Me.QuickReservationsButton.Location = New System.Drawing.Point(222, 654)
        Me.QuickReservationsButton.Name = "Button17"
        Me.QuickReservationsButton.Size = New System.Drawing.Size(131, 40)
        Me.QuickReservationsButton.TabIndex = 421
        Me.QuickReservationsButton.Text = "Reservas Rápidas"
        Me.QuickReservationsButton.UseVisualStyleBackColor = True
        '
        'MainGroupBox
        '
        Me.MainGroupBox.Controls.Add(Me.GridPanel)
        Me.MainGroupBox.Controls.Add(Me.ProvinceLabelControl)
        Me.MainGroupBox.Controls.Add(Me.TownLabelControl)
        Me.MainGroupBox.Controls.Add(Me.PostalCodeLabelControl)
        Me.MainGroupBox.Controls.Add(Me.Address2LabelControl)
        Me.MainGroupBox.Controls.Add(Me.Address1LabelControl)
        Me.MainGroupBox.Controls.Add(Me.NameLabelControl)
        Me.MainGroupBox.Controls.Add(Me.ClientCodeEditor)
        Me.MainGroupBox.Controls.Add(Me.OrderNumberEditor)
        Me.MainGroupBox.Controls.Add(Me.ClientMaintenanceButton)
        Me.MainGroupBox.Controls.Add(Me.ClientSearchButton)
        Me.MainGroupBox.Controls.Add(Me.CodeSearchButton)
        Me.MainGroupBox.Controls.Add(Me.ClientCodeLabel)
        Me.MainGroupBox.Controls.Add(Me.CodeLabel)
        Me.MainGroupBox.Location = New System.Drawing.Point(9, 9)
        Me.MainGroupBox.Name = "GroupBox1"
        Me.MainGroupBox.Size = New System.Drawing.Size(964, 706)
        Me.MainGroupBox.TabIndex = 422
        Me.MainGroupBox.TabStop = False
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.Black
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.OrdersGrid)
        Me.GridPanel.Location = New System.Drawing.Point(6, 202)
        Me.GridPanel.Name = "Panel1"
        Me.GridPanel.Size = New System.Drawing.Size(1193, 483)
        Me.GridPanel.TabIndex = 473
        '
        'OrdersGrid
        '
        Me.OrdersGrid.ArribaAbajo = False
        Me.OrdersGrid.AsignarLayoutEdicion = True
        Me.OrdersGrid.AsignarLayoutLectura = False
        Me.OrdersGrid.BloquearEdicion = False
        Appearance1.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.OrdersGrid.DisplayLayout.Appearance = Appearance1
        Me.OrdersGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.OrdersGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(255, 216, 138)
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.OrdersGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.OrdersGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(212, 207, 197)
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.OrdersGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(255, 237, 199)
        Me.OrdersGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.OrdersGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.OrdersGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(212, 207, 197)
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(230, 230, 230)
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.OrdersGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.OrdersGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OrdersGrid.Location = New System.Drawing.Point(1, 1)
        Me.OrdersGrid.Name = "GridPedidos"
        Me.OrdersGrid.Size = New System.Drawing.Size(1187, 477)
        Me.OrdersGrid.TabIndex = 0
        '
        'ProvinceLabelControl
        '
        Me.ProvinceLabelControl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProvinceLabelControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProvinceLabelControl.Cfg01_ControlEnlace = Nothing
        Me.ProvinceLabelControl.cfg02_TablaLectura = Nothing
        Me.ProvinceLabelControl.cfg03_ColumnaLectura = Nothing
        Me.ProvinceLabelControl.cfg04_ColumnaMostrar = Nothing
        Me.ProvinceLabelControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProvinceLabelControl.Location = New System.Drawing.Point(372, 160)
        Me.ProvinceLabelControl.Name = "Provincia_Cliente"
        Me.ProvinceLabelControl.Size = New System.Drawing.Size(385, 20)
        Me.ProvinceLabelControl.TabIndex = 471
        Me.ProvinceLabelControl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProvinceLabelControl.UseMnemonic = False
        '
        'TownLabelControl
        '
        Me.TownLabelControl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TownLabelControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TownLabelControl.Cfg01_ControlEnlace = Nothing
        Me.TownLabelControl.cfg02_TablaLectura = Nothing
        Me.TownLabelControl.cfg03_ColumnaLectura = Nothing
        Me.TownLabelControl.cfg04_ColumnaMostrar = Nothing
        Me.TownLabelControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TownLabelControl.Location = New System.Drawing.Point(486, 134)
        Me.TownLabelControl.Name = "Poblacion_Cliente"
        Me.TownLabelControl.Size = New System.Drawing.Size(271, 20)
        Me.TownLabelControl.TabIndex = 470
        Me.TownLabelControl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TownLabelControl.UseMnemonic = False
        '
        'PostalCodeLabelControl
        '
        Me.PostalCodeLabelControl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PostalCodeLabelControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PostalCodeLabelControl.Cfg01_ControlEnlace = Nothing
        Me.PostalCodeLabelControl.cfg02_TablaLectura = Nothing
        Me.PostalCodeLabelControl.cfg03_ColumnaLectura = Nothing
        Me.PostalCodeLabelControl.cfg04_ColumnaMostrar = Nothing
        Me.PostalCodeLabelControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PostalCodeLabelControl.Location = New System.Drawing.Point(372, 134)
        Me.PostalCodeLabelControl.Name = "CP_Cliente"
        Me.PostalCodeLabelControl.Size = New System.Drawing.Size(108, 20)
        Me.PostalCodeLabelControl.TabIndex = 469
        Me.PostalCodeLabelControl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PostalCodeLabelControl.UseMnemonic = False
        '
        'Address2LabelControl
        '
        Me.Address2LabelControl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Address2LabelControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Address2LabelControl.Cfg01_ControlEnlace = Nothing
        Me.Address2LabelControl.cfg02_TablaLectura = Nothing
        Me.Address2LabelControl.cfg03_ColumnaLectura = Nothing
        Me.Address2LabelControl.cfg04_ColumnaMostrar = Nothing
        Me.Address2LabelControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Address2LabelControl.Location = New System.Drawing.Point(372, 107)
        Me.Address2LabelControl.Name = "Direccion2_Cliente"
        Me.Address2LabelControl.Size = New System.Drawing.Size(385, 21)
        Me.Address2LabelControl.TabIndex = 468
        Me.Address2LabelControl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Address2LabelControl.UseMnemonic = False
        '
        'Address1LabelControl
        '
        Me.Address1LabelControl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Address1LabelControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Address1LabelControl.Cfg01_ControlEnlace = Nothing
        Me.Address1LabelControl.cfg02_TablaLectura = Nothing
        Me.Address1LabelControl.cfg03_ColumnaLectura = Nothing
        Me.Address1LabelControl.cfg04_ColumnaMostrar = Nothing
        Me.Address1LabelControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Address1LabelControl.Location = New System.Drawing.Point(372, 80)
        Me.Address1LabelControl.Name = "Direccion1_Cliente"
        Me.Address1LabelControl.Size = New System.Drawing.Size(385, 21)
        Me.Address1LabelControl.TabIndex = 467
        Me.Address1LabelControl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Address1LabelControl.UseMnemonic = False
        '
        'NameLabelControl
        '
        Me.NameLabelControl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NameLabelControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameLabelControl.Cfg01_ControlEnlace = Nothing
        Me.NameLabelControl.cfg02_TablaLectura = Nothing
        Me.NameLabelControl.cfg03_ColumnaLectura = Nothing
        Me.NameLabelControl.cfg04_ColumnaMostrar = Nothing
        Me.NameLabelControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NameLabelControl.Location = New System.Drawing.Point(372, 53)
        Me.NameLabelControl.Name = "Nombre_Cliente"
        Me.NameLabelControl.Size = New System.Drawing.Size(385, 21)
        Me.NameLabelControl.TabIndex = 466
        Me.NameLabelControl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NameLabelControl.UseMnemonic = False
        '
        'ClientCodeEditor
        '
        Me.ClientCodeEditor.AutoSize = False
        Me.ClientCodeEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ClientCodeEditor.Location = New System.Drawing.Point(372, 26)
        Me.ClientCodeEditor.Name = "Codigo_Cliente"
        Me.ClientCodeEditor.Size = New System.Drawing.Size(67, 21)
        Me.ClientCodeEditor.TabIndex = 465
        Me.ClientCodeEditor.Value = Nothing
        '
        'OrderNumberEditor
        '
        Me.OrderNumberEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OrderNumberEditor.Location = New System.Drawing.Point(153, 26)
        Me.OrderNumberEditor.Name = "Num_Pedido"
        Me.OrderNumberEditor.Size = New System.Drawing.Size(65, 21)
        Me.OrderNumberEditor.TabIndex = 464
        Me.OrderNumberEditor.Value = Nothing
        '
        'ClientMaintenanceButton
        '
        Me.ClientMaintenanceButton.CausesValidation = False
        Me.ClientMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.ClientMaintenanceButton.Cfg02_FormMto = Nothing
        Me.ClientMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientMaintenanceButton.Location = New System.Drawing.Point(486, 26)
        Me.ClientMaintenanceButton.Name = "MtoCliente"
        Me.ClientMaintenanceButton.Size = New System.Drawing.Size(35, 21)
        Me.ClientMaintenanceButton.TabIndex = 463
        Me.ClientMaintenanceButton.TabStop = False
        Me.ClientMaintenanceButton.Text = ">>"
        Me.ClientMaintenanceButton.UseVisualStyleBackColor = True
        '
        'ClientSearchButton
        '
        Me.ClientSearchButton.CausesValidation = False
        Me.ClientSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ClientSearchButton.Cfg02_TablaSQL = Nothing
        Me.ClientSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ClientSearchButton.Cfg04_WhereSQL = ""
        Me.ClientSearchButton.Cfg05_OrderBySQL = ""
        Me.ClientSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ClientSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSearchButton.Location = New System.Drawing.Point(445, 26)
        Me.ClientSearchButton.Name = "BuscarCliente"
        Me.ClientSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.ClientSearchButton.TabIndex = 462
        Me.ClientSearchButton.TabStop = False
        Me.ClientSearchButton.Text = "..."
        Me.ClientSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClientSearchButton.UseVisualStyleBackColor = True
        '
        'CodeSearchButton
        '
        Me.CodeSearchButton.CausesValidation = False
        Me.CodeSearchButton.Cfg01_ControlEnlace = Nothing
        Me.CodeSearchButton.Cfg02_TablaSQL = Nothing
        Me.CodeSearchButton.Cfg03_ColumnasSQL = "*"
        Me.CodeSearchButton.Cfg04_WhereSQL = ""
        Me.CodeSearchButton.Cfg05_OrderBySQL = ""
        Me.CodeSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.CodeSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeSearchButton.Location = New System.Drawing.Point(224, 26)
        Me.CodeSearchButton.Name = "CodigoBuscar"
        Me.CodeSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.CodeSearchButton.TabIndex = 461
        Me.CodeSearchButton.TabStop = False
        Me.CodeSearchButton.Text = "..."
        Me.CodeSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodeSearchButton.UseVisualStyleBackColor = True
        '
        'ClientCodeLabel
        '
        Me.ClientCodeLabel.AutoSize = True
        Me.ClientCodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCodeLabel.Location = New System.Drawing.Point(278, 29)
        Me.ClientCodeLabel.Name = "Codigo_ClienteLabel"
        Me.ClientCodeLabel.Size = New System.Drawing.Size(89, 13)
        Me.ClientCodeLabel.TabIndex = 460
        Me.ClientCodeLabel.Text = "Código Cliente"
        '
        'CodeLabel
        '
        Me.CodeLabel.AutoSize = True
        Me.CodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.Location = New System.Drawing.Point(82, 29)
        Me.CodeLabel.Name = "Num_AlbaranLabel"
        Me.CodeLabel.Size = New System.Drawing.Size(46, 13)
        Me.CodeLabel.TabIndex = 459
        Me.CodeLabel.Text = "Código"
        '
        'SpecialReportsButton
        '
        Me.SpecialReportsButton.Location = New System.Drawing.Point(999, 24)
        Me.SpecialReportsButton.Name = "Button18"
        Me.SpecialReportsButton.Size = New System.Drawing.Size(180, 40)
        Me.SpecialReportsButton.TabIndex = 423
        Me.SpecialReportsButton.Text = "Listados especiales BackPOffice"
        Me.SpecialReportsButton.UseVisualStyleBackColor = True
        '
        'SepaTransfersButton
        '
        Me.SepaTransfersButton.Location = New System.Drawing.Point(18, 19)
        Me.SepaTransfersButton.Name = "Button19"
        Me.SepaTransfersButton.Size = New System.Drawing.Size(180, 40)
        Me.SepaTransfersButton.TabIndex = 424
        Me.SepaTransfersButton.Text = "TransferenciasSEPA"
        Me.SepaTransfersButton.UseVisualStyleBackColor = True
        '
        'PaymentMethodsButton
        '
        Me.PaymentMethodsButton.Location = New System.Drawing.Point(204, 19)
        Me.PaymentMethodsButton.Name = "Button20"
        Me.PaymentMethodsButton.Size = New System.Drawing.Size(127, 40)
        Me.PaymentMethodsButton.TabIndex = 425
        Me.PaymentMethodsButton.Text = "Medios de Pago"
        Me.PaymentMethodsButton.UseVisualStyleBackColor = True
        '
        'TransfersButton
        '
        Me.TransfersButton.Location = New System.Drawing.Point(18, 69)
        Me.TransfersButton.Name = "Button21"
        Me.TransfersButton.Size = New System.Drawing.Size(180, 40)
        Me.TransfersButton.TabIndex = 426
        Me.TransfersButton.Text = "Transferencias"
        Me.TransfersButton.UseVisualStyleBackColor = True
        '
        'PurchasePaymentsButton
        '
        Me.PurchasePaymentsButton.Location = New System.Drawing.Point(204, 70)
        Me.PurchasePaymentsButton.Name = "Button22"
        Me.PurchasePaymentsButton.Size = New System.Drawing.Size(124, 40)
        Me.PurchasePaymentsButton.TabIndex = 427
        Me.PurchasePaymentsButton.Text = "Pagos facturas compra"
        Me.PurchasePaymentsButton.UseVisualStyleBackColor = True
        '
        'ExpenseTypesButton
        '
        Me.ExpenseTypesButton.Location = New System.Drawing.Point(18, 117)
        Me.ExpenseTypesButton.Name = "Button23"
        Me.ExpenseTypesButton.Size = New System.Drawing.Size(180, 40)
        Me.ExpenseTypesButton.TabIndex = 428
        Me.ExpenseTypesButton.Text = "Tipos de gasto"
        Me.ExpenseTypesButton.UseVisualStyleBackColor = True
        '
        'ExpensesButton
        '
        Me.ExpensesButton.Location = New System.Drawing.Point(204, 120)
        Me.ExpensesButton.Name = "Button24"
        Me.ExpensesButton.Size = New System.Drawing.Size(124, 40)
        Me.ExpensesButton.TabIndex = 429
        Me.ExpensesButton.Text = "Gastos"
        Me.ExpensesButton.UseVisualStyleBackColor = True
        '
        'BackOfficeGroupBox
        '
        Me.BackOfficeGroupBox.Controls.Add(Me.GenerateVValleyButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.CloseTpvButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.AutoInvoiceButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.GetRoomButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.PostDocumentButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.GetServicesButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.UpdateDbFieldsButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.WizardButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton1)
        Me.BackOfficeGroupBox.Controls.Add(Me.FinalTimeLabel1)
        Me.BackOfficeGroupBox.Controls.Add(Me.InitialTimeLabel1)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton2)
        Me.BackOfficeGroupBox.Controls.Add(Me.FinalTimeLabel2)
        Me.BackOfficeGroupBox.Controls.Add(Me.InitialTimeLabel2)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton3)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton4)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton5)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton6)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton7)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton8)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton9)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton10)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton11)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton12)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton13)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton14)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton15)
        Me.BackOfficeGroupBox.Controls.Add(Me.ShiftButton16)
        Me.BackOfficeGroupBox.Controls.Add(Me.FinalTimeLabel3)
        Me.BackOfficeGroupBox.Controls.Add(Me.InitialTimeLabel3)
        Me.BackOfficeGroupBox.Controls.Add(Me.VerifyFileButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.SepaTransfersButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.ExpensesButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.PaymentMethodsButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.ExpenseTypesButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.TransfersButton)
        Me.BackOfficeGroupBox.Controls.Add(Me.PurchasePaymentsButton)
        Me.BackOfficeGroupBox.Location = New System.Drawing.Point(8, 3)
        Me.BackOfficeGroupBox.Name = "GroupBox2"
        Me.BackOfficeGroupBox.Size = New System.Drawing.Size(474, 515)
        Me.BackOfficeGroupBox.TabIndex = 430
        Me.BackOfficeGroupBox.TabStop = False
        '
        'CloseTpvButton
        '
        Me.CloseTpvButton.Location = New System.Drawing.Point(337, 19)
        Me.CloseTpvButton.Name = "Button47"
        Me.CloseTpvButton.Size = New System.Drawing.Size(127, 40)
        Me.CloseTpvButton.TabIndex = 459
        Me.CloseTpvButton.Text = "Cerrar al Salir Tpv"
        Me.CloseTpvButton.UseVisualStyleBackColor = True
        '
        'AutoInvoiceButton
        '
        Me.AutoInvoiceButton.Location = New System.Drawing.Point(355, 463)
        Me.AutoInvoiceButton.Name = "Button46"
        Me.AutoInvoiceButton.Size = New System.Drawing.Size(78, 40)
        Me.AutoInvoiceButton.TabIndex = 458
        Me.AutoInvoiceButton.Text = "AutoFactura"
        Me.AutoInvoiceButton.UseVisualStyleBackColor = True
        '
        'GetRoomButton
        '
        Me.GetRoomButton.Location = New System.Drawing.Point(253, 463)
        Me.GetRoomButton.Name = "Button45"
        Me.GetRoomButton.Size = New System.Drawing.Size(78, 40)
        Me.GetRoomButton.TabIndex = 457
        Me.GetRoomButton.Text = "Get Habitación"
        Me.GetRoomButton.UseVisualStyleBackColor = True
        '
        'PostDocumentButton
        '
        Me.PostDocumentButton.Location = New System.Drawing.Point(355, 417)
        Me.PostDocumentButton.Name = "Button44"
        Me.PostDocumentButton.Size = New System.Drawing.Size(78, 40)
        Me.PostDocumentButton.TabIndex = 456
        Me.PostDocumentButton.Text = "Post Documento"
        Me.PostDocumentButton.UseVisualStyleBackColor = True
        '
        'GetServicesButton
        '
        Me.GetServicesButton.Location = New System.Drawing.Point(253, 417)
        Me.GetServicesButton.Name = "Button43"
        Me.GetServicesButton.Size = New System.Drawing.Size(78, 40)
        Me.GetServicesButton.TabIndex = 455
        Me.GetServicesButton.Text = "Get Servicios"
        Me.GetServicesButton.UseVisualStyleBackColor = True
        '
        'UpdateDbFieldsButton
        '
        Me.UpdateDbFieldsButton.Location = New System.Drawing.Point(253, 371)
        Me.UpdateDbFieldsButton.Name = "Button42"
        Me.UpdateDbFieldsButton.Size = New System.Drawing.Size(180, 40)
        Me.UpdateDbFieldsButton.TabIndex = 454
        Me.UpdateDbFieldsButton.Text = "Actualizar Campos BD"
        Me.UpdateDbFieldsButton.UseVisualStyleBackColor = True
        '
        'WizardButton
        '
        Me.WizardButton.Location = New System.Drawing.Point(204, 166)
        Me.WizardButton.Name = "Wizard"
        Me.WizardButton.Size = New System.Drawing.Size(124, 40)
        Me.WizardButton.TabIndex = 453
        Me.WizardButton.Text = "Wizard"
        Me.WizardButton.UseVisualStyleBackColor = True
        '
        'ShiftButton1
        '
        Me.ShiftButton1.Location = New System.Drawing.Point(271, 338)
        Me.ShiftButton1.Name = "Button41"
        Me.ShiftButton1.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton1.TabIndex = 452
        Me.ShiftButton1.Text = "17:30 a 19:00"
        Me.ShiftButton1.UseVisualStyleBackColor = True
        '
        'FinalTimeLabel1
        '
        Me.FinalTimeLabel1.AutoSize = True
        Me.FinalTimeLabel1.BackColor = System.Drawing.Color.White
        Me.FinalTimeLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTimeLabel1.Location = New System.Drawing.Point(268, 320)
        Me.FinalTimeLabel1.Name = "Label12"
        Me.FinalTimeLabel1.Size = New System.Drawing.Size(165, 15)
        Me.FinalTimeLabel1.TabIndex = 451
        Me.FinalTimeLabel1.Text = "Hora Movimiento Final 19:01"
        '
        'InitialTimeLabel1
        '
        Me.InitialTimeLabel1.AutoSize = True
        Me.InitialTimeLabel1.BackColor = System.Drawing.Color.White
        Me.InitialTimeLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTimeLabel1.Location = New System.Drawing.Point(268, 298)
        Me.InitialTimeLabel1.Name = "Label13"
        Me.InitialTimeLabel1.Size = New System.Drawing.Size(172, 15)
        Me.InitialTimeLabel1.TabIndex = 450
        Me.InitialTimeLabel1.Text = "Hora Movimiento Inicial 15:35"
        '
        'ShiftButton2
        '
        Me.ShiftButton2.Location = New System.Drawing.Point(271, 258)
        Me.ShiftButton2.Name = "Button40"
        Me.ShiftButton2.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton2.TabIndex = 449
        Me.ShiftButton2.Text = "17:30 a 19:00"
        Me.ShiftButton2.UseVisualStyleBackColor = True
        '
        'FinalTimeLabel2
        '
        Me.FinalTimeLabel2.AutoSize = True
        Me.FinalTimeLabel2.BackColor = System.Drawing.Color.White
        Me.FinalTimeLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTimeLabel2.Location = New System.Drawing.Point(268, 240)
        Me.FinalTimeLabel2.Name = "Label10"
        Me.FinalTimeLabel2.Size = New System.Drawing.Size(165, 15)
        Me.FinalTimeLabel2.TabIndex = 448
        Me.FinalTimeLabel2.Text = "Hora Movimiento Final 13:32"
        '
        'InitialTimeLabel2
        '
        Me.InitialTimeLabel2.AutoSize = True
        Me.InitialTimeLabel2.BackColor = System.Drawing.Color.White
        Me.InitialTimeLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTimeLabel2.Location = New System.Drawing.Point(268, 218)
        Me.InitialTimeLabel2.Name = "Label11"
        Me.InitialTimeLabel2.Size = New System.Drawing.Size(165, 15)
        Me.InitialTimeLabel2.TabIndex = 447
        Me.InitialTimeLabel2.Text = "Hora Movimiento Inicial 9:15"
        '
        'ShiftButton3
        '
        Me.ShiftButton3.Location = New System.Drawing.Point(120, 474)
        Me.ShiftButton3.Name = "Button33"
        Me.ShiftButton3.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton3.TabIndex = 446
        Me.ShiftButton3.Text = "8:00 a 12:00"
        Me.ShiftButton3.UseVisualStyleBackColor = True
        '
        'ShiftButton4
        '
        Me.ShiftButton4.Location = New System.Drawing.Point(120, 441)
        Me.ShiftButton4.Name = "Button34"
        Me.ShiftButton4.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton4.TabIndex = 445
        Me.ShiftButton4.Text = "1:00 a 1:30"
        Me.ShiftButton4.UseVisualStyleBackColor = True
        '
        'ShiftButton5
        '
        Me.ShiftButton5.Location = New System.Drawing.Point(120, 408)
        Me.ShiftButton5.Name = "Button35"
        Me.ShiftButton5.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton5.TabIndex = 444
        Me.ShiftButton5.Text = "0:00 a 1:00"
        Me.ShiftButton5.UseVisualStyleBackColor = True
        '
        'ShiftButton6
        '
        Me.ShiftButton6.Location = New System.Drawing.Point(120, 375)
        Me.ShiftButton6.Name = "Button36"
        Me.ShiftButton6.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton6.TabIndex = 443
        Me.ShiftButton6.Text = "22:00 a 23:00"
        Me.ShiftButton6.UseVisualStyleBackColor = True
        '
        'ShiftButton7
        '
        Me.ShiftButton7.Location = New System.Drawing.Point(120, 342)
        Me.ShiftButton7.Name = "Button37"
        Me.ShiftButton7.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton7.TabIndex = 442
        Me.ShiftButton7.Text = "22:00 a 1:00"
        Me.ShiftButton7.UseVisualStyleBackColor = True
        '
        'ShiftButton8
        '
        Me.ShiftButton8.Location = New System.Drawing.Point(120, 306)
        Me.ShiftButton8.Name = "Button38"
        Me.ShiftButton8.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton8.TabIndex = 441
        Me.ShiftButton8.Text = "19:00 a 4:00"
        Me.ShiftButton8.UseVisualStyleBackColor = True
        '
        'ShiftButton9
        '
        Me.ShiftButton9.Location = New System.Drawing.Point(120, 273)
        Me.ShiftButton9.Name = "Button39"
        Me.ShiftButton9.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton9.TabIndex = 440
        Me.ShiftButton9.Text = "3:00 a 4:00"
        Me.ShiftButton9.UseVisualStyleBackColor = True
        '
        'ShiftButton10
        '
        Me.ShiftButton10.Location = New System.Drawing.Point(8, 474)
        Me.ShiftButton10.Name = "Button32"
        Me.ShiftButton10.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton10.TabIndex = 439
        Me.ShiftButton10.Text = "19:00 a 20:00"
        Me.ShiftButton10.UseVisualStyleBackColor = True
        '
        'ShiftButton11
        '
        Me.ShiftButton11.Location = New System.Drawing.Point(8, 441)
        Me.ShiftButton11.Name = "Button31"
        Me.ShiftButton11.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton11.TabIndex = 438
        Me.ShiftButton11.Text = "19:00 a 1:00"
        Me.ShiftButton11.UseVisualStyleBackColor = True
        '
        'ShiftButton12
        '
        Me.ShiftButton12.Location = New System.Drawing.Point(8, 408)
        Me.ShiftButton12.Name = "Button30"
        Me.ShiftButton12.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton12.TabIndex = 437
        Me.ShiftButton12.Text = "19:00 a 0:00"
        Me.ShiftButton12.UseVisualStyleBackColor = True
        '
        'ShiftButton13
        '
        Me.ShiftButton13.Location = New System.Drawing.Point(8, 375)
        Me.ShiftButton13.Name = "Button29"
        Me.ShiftButton13.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton13.TabIndex = 436
        Me.ShiftButton13.Text = "19:00 a 23:00"
        Me.ShiftButton13.UseVisualStyleBackColor = True
        '
        'ShiftButton14
        '
        Me.ShiftButton14.Location = New System.Drawing.Point(8, 342)
        Me.ShiftButton14.Name = "Button28"
        Me.ShiftButton14.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton14.TabIndex = 435
        Me.ShiftButton14.Text = "0:00 a 4:00"
        Me.ShiftButton14.UseVisualStyleBackColor = True
        '
        'ShiftButton15
        '
        Me.ShiftButton15.Location = New System.Drawing.Point(8, 306)
        Me.ShiftButton15.Name = "Button27"
        Me.ShiftButton15.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton15.TabIndex = 434
        Me.ShiftButton15.Text = "23:00 a 4:00"
        Me.ShiftButton15.UseVisualStyleBackColor = True
        '
        'ShiftButton16
        '
        Me.ShiftButton16.Location = New System.Drawing.Point(8, 273)
        Me.ShiftButton16.Name = "Button26"
        Me.ShiftButton16.Size = New System.Drawing.Size(89, 27)
        Me.ShiftButton16.TabIndex = 433
        Me.ShiftButton16.Text = "1:00 a 4:00"
        Me.ShiftButton16.UseVisualStyleBackColor = True
        '
        'FinalTimeLabel3
        '
        Me.FinalTimeLabel3.AutoSize = True
        Me.FinalTimeLabel3.BackColor = System.Drawing.Color.White
        Me.FinalTimeLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTimeLabel3.Location = New System.Drawing.Point(15, 240)
        Me.FinalTimeLabel3.Name = "Label9"
        Me.FinalTimeLabel3.Size = New System.Drawing.Size(158, 15)
        Me.FinalTimeLabel3.TabIndex = 432
        Me.FinalTimeLabel3.Text = "Hora Movimiento Final 2:00"
        '
        'InitialTimeLabel3
        '
        Me.InitialTimeLabel3.AutoSize = True
        Me.InitialTimeLabel3.BackColor = System.Drawing.Color.White
        Me.InitialTimeLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTimeLabel3.Location = New System.Drawing.Point(15, 218)
        Me.InitialTimeLabel3.Name = "LblHoraIni"
        Me.InitialTimeLabel3.Size = New System.Drawing.Size(172, 15)
        Me.InitialTimeLabel3.TabIndex = 431
        Me.InitialTimeLabel3.Text = "Hora Movimiento Inicial 21:00"
        '
        'VerifyFileButton
        '
        Me.VerifyFileButton.Location = New System.Drawing.Point(18, 166)
        Me.VerifyFileButton.Name = "Button25"
        Me.VerifyFileButton.Size = New System.Drawing.Size(180, 40)
        Me.VerifyFileButton.TabIndex = 430
        Me.VerifyFileButton.Text = "Verificar Fichero"
        Me.VerifyFileButton.UseVisualStyleBackColor = True
        '
        'LastDocumentsCheck
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.LastDocumentsCheck.Appearance = Appearance11
        Me.LastDocumentsCheck.BackColor = System.Drawing.Color.Transparent
        Me.LastDocumentsCheck.BitAsociado = 0
        Me.LastDocumentsCheck.BloquearEdicion = False
        Me.LastDocumentsCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LastDocumentsCheck.Location = New System.Drawing.Point(653, 172)
        Me.LastDocumentsCheck.Name = "SoloUltDoc"
        Me.LastDocumentsCheck.Size = New System.Drawing.Size(180, 20)
        Me.LastDocumentsCheck.TabIndex = 405
        Me.LastDocumentsCheck.Text = "Sólo Últimos Documentos"
        '
        'WithBalanceCheck
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.WithBalanceCheck.Appearance = Appearance12
        Me.WithBalanceCheck.BackColor = System.Drawing.Color.Transparent
        Me.WithBalanceCheck.BitAsociado = 0
        Me.WithBalanceCheck.BloquearEdicion = False
        Me.WithBalanceCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.WithBalanceCheck.Location = New System.Drawing.Point(653, 146)
        Me.WithBalanceCheck.Name = "ConSaldo"
        Me.WithBalanceCheck.Size = New System.Drawing.Size(180, 20)
        Me.WithBalanceCheck.TabIndex = 404
        Me.WithBalanceCheck.Text = "Documentos con Saldo"
        '
        'DocumentsGrid
        '
        Me.DocumentsGrid.ArribaAbajo = False
        Me.DocumentsGrid.AsignarLayoutEdicion = True
        Me.DocumentsGrid.AsignarLayoutLectura = False
        Me.DocumentsGrid.BloquearEdicion = False
        Appearance13.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.DocumentsGrid.DisplayLayout.Appearance = Appearance13
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.DocumentsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.DocumentsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.DocumentsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance14.BackColor = System.Drawing.Color.FromArgb(255, 216, 138)
        Appearance14.ForeColor = System.Drawing.Color.Black
        Me.DocumentsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DocumentsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColor2 = System.Drawing.Color.FromArgb(212, 207, 197)
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DocumentsGrid.DisplayLayout.Override.HeaderAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(255, 237, 199)
        Me.DocumentsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.DocumentsGrid.DisplayLayout.Override.RowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.DocumentsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(212, 207, 197)
        ScrollBarLook2.ThumbAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(230, 230, 230)
        ScrollBarLook2.TrackAppearance = Appearance22
        Me.DocumentsGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.DocumentsGrid.Location = New System.Drawing.Point(58, 230)
        Me.DocumentsGrid.Name = "Grid"
        Me.DocumentsGrid.Size = New System.Drawing.Size(879, 379)
        Me.DocumentsGrid.TabIndex = 126
        '
        'GenerateVValleyButton
        '
        Me.GenerateVValleyButton.Location = New System.Drawing.Point(337, 70)
        Me.GenerateVValleyButton.Name = "Button48"
        Me.GenerateVValleyButton.Size = New System.Drawing.Size(127, 40)
        Me.GenerateVValleyButton.TabIndex = 460
        Me.GenerateVValleyButton.Text = "Generar Fichero V-Valley"
        Me.GenerateVValleyButton.UseVisualStyleBackColor = True
        '
        'BackOfficeTestForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(473, 516)
        Me.Controls.Add(Me.BackOfficeGroupBox)
        Me.Controls.Add(Me.SpecialReportsButton)
        Me.Controls.Add(Me.MainGroupBox)
        Me.Controls.Add(Me.QuickReservationsButton)
        Me.Controls.Add(Me.VatChangeConfigButton)
        Me.Controls.Add(Me.Sage200TransferButton)
        Me.Controls.Add(Me.BalanceSummaryButton)
        Me.Controls.Add(Me.ReadBalancesButton)
        Me.Controls.Add(Me.SearchDocumentsButton)
        Me.Controls.Add(Me.WeblinkSubLinesExportButton)
        Me.Controls.Add(Me.CreateDeliveryNotesButton)
        Me.Controls.Add(Me.CancellationReportButton)
        Me.Controls.Add(Me.AllalorPricesButton)
        Me.Controls.Add(Me.CreditQueryButton)
        Me.Controls.Add(Me.LastDocumentsCheck)
        Me.Controls.Add(Me.WithBalanceCheck)
        Me.Controls.Add(Me.TypeInput)
        Me.Controls.Add(Me.TypeCodesCaption)
        Me.Controls.Add(Me.DocumentsGrid)
        Me.Controls.Add(Me.WeblinkSalesExportButton)
        Me.Controls.Add(Me.CreatePresenceMovesButton)
        Me.Controls.Add(Me.RenumberPresenceButton)
        Me.Controls.Add(Me.ReportNumberCaption)
        Me.Controls.Add(Me.ReportNumberInput)
        Me.Controls.Add(Me.PresenceControlButton)
        Me.Controls.Add(Me.PrintWebPdfButton)
        Me.Controls.Add(Me.PdfEmailButton)
        Me.Controls.Add(Me.ResultMessageCaption)
        Me.Controls.Add(Me.InvoiceControlSeriesInput3)
        Me.Controls.Add(Me.InvoiceControlSeriesInput2)
        Me.Controls.Add(Me.InvoiceControlSeriesCaption)
        Me.Controls.Add(Me.InvoiceControlSeriesInput1)
        Me.Controls.Add(Me.DeliveryControlSeriesInput3)
        Me.Controls.Add(Me.DeliveryControlSeriesInput2)
        Me.Controls.Add(Me.DeliveryControlSeriesCaption)
        Me.Controls.Add(Me.DeliveryControlSeriesInput1)
        Me.Controls.Add(Me.SeriesCaption)
        Me.Controls.Add(Me.InvoiceSeriesInput)
        Me.Controls.Add(Me.DeliverySeriesCaption)
        Me.Controls.Add(Me.DeliverySeriesInput)
        Me.Controls.Add(Me.ClientCodeCaption)
        Me.Controls.Add(Me.ClientCodeInput)
        Me.Controls.Add(Me.ResultTextInput)
        Me.Controls.Add(Me.DeleteInvoicesButton)
        Me.Controls.Add(Me.BalanceCaption)
        Me.Name = "FormPruebas_Renvelia"
        Me.Text = "FormPruebas_Renvelia"
        Me.MainGroupBox.ResumeLayout(False)
        Me.MainGroupBox.PerformLayout()
        Me.GridPanel.ResumeLayout(False)
        CType(Me.OrdersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackOfficeGroupBox.ResumeLayout(False)
        Me.BackOfficeGroupBox.PerformLayout()
        CType(Me.DocumentsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents ClientCodeInput As System.Windows.Forms.TextBox
    Friend WithEvents ClientCodeCaption As System.Windows.Forms.Label
    Friend WithEvents DeliverySeriesCaption As System.Windows.Forms.Label
    Friend WithEvents DeliverySeriesInput As System.Windows.Forms.TextBox
    Friend WithEvents SeriesCaption As System.Windows.Forms.Label
    Friend WithEvents InvoiceSeriesInput As System.Windows.Forms.TextBox
    Friend WithEvents DeliveryControlSeriesCaption As System.Windows.Forms.Label
    Friend WithEvents DeliveryControlSeriesInput1 As System.Windows.Forms.TextBox
    Friend WithEvents DeliveryControlSeriesInput2 As System.Windows.Forms.TextBox
    Friend WithEvents DeliveryControlSeriesInput3 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceControlSeriesInput3 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceControlSeriesInput2 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceControlSeriesCaption As System.Windows.Forms.Label
    Friend WithEvents InvoiceControlSeriesInput1 As System.Windows.Forms.TextBox
    Friend WithEvents ResultMessageCaption As System.Windows.Forms.Label
    Friend WithEvents PdfEmailButton As System.Windows.Forms.Button
    Friend WithEvents PrintWebPdfButton As System.Windows.Forms.Button
    Friend WithEvents PresenceControlButton As System.Windows.Forms.Button
    Friend WithEvents ReportNumberCaption As System.Windows.Forms.Label
    Friend WithEvents ReportNumberInput As System.Windows.Forms.TextBox
    Friend WithEvents RenumberPresenceButton As System.Windows.Forms.Button
    Friend WithEvents CreatePresenceMovesButton As System.Windows.Forms.Button
    Friend WithEvents WeblinkSalesExportButton As System.Windows.Forms.Button
    Friend WithEvents DocumentsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TypeCodesCaption As System.Windows.Forms.Label
    Friend WithEvents TypeInput As System.Windows.Forms.TextBox
    Friend WithEvents WithBalanceCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LastDocumentsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CreditQueryButton As System.Windows.Forms.Button
    Friend WithEvents AllalorPricesButton As System.Windows.Forms.Button
    Friend WithEvents ResultTextInput As System.Windows.Forms.TextBox
    Friend WithEvents CancellationReportButton As System.Windows.Forms.Button
    Friend WithEvents DeleteInvoicesButton As System.Windows.Forms.Button
    Friend WithEvents BalanceCaption As System.Windows.Forms.Label
    Friend WithEvents CreateDeliveryNotesButton As System.Windows.Forms.Button
    Friend WithEvents WeblinkSubLinesExportButton As System.Windows.Forms.Button
    Friend WithEvents SearchDocumentsButton As System.Windows.Forms.Button
    Friend WithEvents ReadBalancesButton As System.Windows.Forms.Button
    Friend WithEvents BalanceSummaryButton As System.Windows.Forms.Button
    Friend WithEvents Sage200TransferButton As System.Windows.Forms.Button
    Friend WithEvents VatChangeConfigButton As System.Windows.Forms.Button
    Friend WithEvents QuickReservationsButton As System.Windows.Forms.Button
    Friend WithEvents MainGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ProvinceLabelControl As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TownLabelControl As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PostalCodeLabelControl As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Address2LabelControl As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Address1LabelControl As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents NameLabelControl As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ClientCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents OrderNumberEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ClientMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents ClientSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ClientCodeLabel As System.Windows.Forms.Label
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents OrdersGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SpecialReportsButton As System.Windows.Forms.Button
    Friend WithEvents SepaTransfersButton As System.Windows.Forms.Button
    Friend WithEvents PaymentMethodsButton As System.Windows.Forms.Button
    Friend WithEvents TransfersButton As System.Windows.Forms.Button
    Friend WithEvents PurchasePaymentsButton As System.Windows.Forms.Button
    Friend WithEvents ExpenseTypesButton As System.Windows.Forms.Button
    Friend WithEvents ExpensesButton As System.Windows.Forms.Button
    Friend WithEvents BackOfficeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents VerifyFileButton As System.Windows.Forms.Button
    Friend WithEvents ShiftButton1 As System.Windows.Forms.Button
    Friend WithEvents FinalTimeLabel1 As System.Windows.Forms.Label
    Friend WithEvents InitialTimeLabel1 As System.Windows.Forms.Label
    Friend WithEvents ShiftButton2 As System.Windows.Forms.Button
    Friend WithEvents FinalTimeLabel2 As System.Windows.Forms.Label
    Friend WithEvents InitialTimeLabel2 As System.Windows.Forms.Label
    Friend WithEvents ShiftButton3 As System.Windows.Forms.Button
    Friend WithEvents ShiftButton4 As System.Windows.Forms.Button
    Friend WithEvents ShiftButton5 As System.Windows.Forms.Button
    Friend WithEvents ShiftButton6 As System.Windows.Forms.Button
    Friend WithEvents ShiftButton7 As System.Windows.Forms.Button
    Friend WithEvents ShiftButton8 As System.Windows.Forms.Button
    Friend WithEvents ShiftButton9 As System.Windows.Forms.Button
    Friend WithEvents ShiftButton10 As System.Windows.Forms.Button
    Friend WithEvents ShiftButton11 As System.Windows.Forms.Button
    Friend WithEvents ShiftButton12 As System.Windows.Forms.Button
    Friend WithEvents ShiftButton13 As System.Windows.Forms.Button
    Friend WithEvents ShiftButton14 As System.Windows.Forms.Button
    Friend WithEvents ShiftButton15 As System.Windows.Forms.Button
    Friend WithEvents ShiftButton16 As System.Windows.Forms.Button
    Friend WithEvents FinalTimeLabel3 As System.Windows.Forms.Label
    Friend WithEvents InitialTimeLabel3 As System.Windows.Forms.Label
    Friend WithEvents WizardButton As System.Windows.Forms.Button
    Friend WithEvents UpdateDbFieldsButton As System.Windows.Forms.Button
    Friend WithEvents GetServicesButton As System.Windows.Forms.Button
    Friend WithEvents PostDocumentButton As System.Windows.Forms.Button
    Friend WithEvents GetRoomButton As System.Windows.Forms.Button
    Friend WithEvents AutoInvoiceButton As System.Windows.Forms.Button
    Friend WithEvents CloseTpvButton As System.Windows.Forms.Button
    Friend WithEvents GenerateVValleyButton As System.Windows.Forms.Button
End Class
