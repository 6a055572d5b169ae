<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZalleroTestForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PublishTestDataButton = New System.Windows.Forms.Button()
        Me.ReadPublishedDataButton = New System.Windows.Forms.Button()
        Me.GenerateShipmentDataButton = New System.Windows.Forms.Button()
        Me.ExportSalesWeblinkButton = New System.Windows.Forms.Button()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.SyleNexTabPage = New System.Windows.Forms.TabPage()
        Me.ChangeCustomerModeButton = New System.Windows.Forms.Button()
        Me.GenerateRandomLocalNumberButton = New System.Windows.Forms.Button()
        Me.GetTransactionStatusButton = New System.Windows.Forms.Button()
        Me.ServiceUrlLabel = New System.Windows.Forms.Label()
        Me.AppUrlTextBox = New System.Windows.Forms.TextBox()
        Me.GetUrlButton = New System.Windows.Forms.Button()
        Me.CloseService120MinButton = New System.Windows.Forms.Button()
        Me.CloseService60MinButton = New System.Windows.Forms.Button()
        Me.CloseService30MinButton = New System.Windows.Forms.Button()
        Me.CloseServiceButton = New System.Windows.Forms.Button()
        Me.ServiceCloseDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.ServiceCloseDateTextBox = New System.Windows.Forms.TextBox()
        Me.ServiceCloseTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.OpenServiceButton = New System.Windows.Forms.Button()
        Me.CloseServiceUntilButton = New System.Windows.Forms.Button()
        Me.ServiceOpeningLabel = New System.Windows.Forms.Label()
        Me.ReadServiceCloseTimeButton = New System.Windows.Forms.Button()
        Me.JwtObtainedLabel = New System.Windows.Forms.Label()
        Me.JwtTokenTextBox = New System.Windows.Forms.TextBox()
        Me.TransactionIdLabel = New System.Windows.Forms.Label()
        Me.TransactionIdTextBox = New System.Windows.Forms.TextBox()
        Me.StartTransactionButton = New System.Windows.Forms.Button()
        Me.TestFinishTransactionButton = New System.Windows.Forms.Button()
        Me.GetJwtButton = New System.Windows.Forms.Button()
        Me.CallWaiterButton = New System.Windows.Forms.Button()
        Me.PublishMenuCheckBox = New System.Windows.Forms.CheckBox()
        Me.PublishConnectionDataCheckBox = New System.Windows.Forms.CheckBox()
        Me.WebLinkRestApiTabPage = New System.Windows.Forms.TabPage()
        Me.OthersTabPage = New System.Windows.Forms.TabPage()
        Me.GetGuidButton = New System.Windows.Forms.Button()
        Me.GetIntButton = New System.Windows.Forms.Button()
        Me.GuidIntLabel = New System.Windows.Forms.Label()
        Me.GuidToIntTextBox = New System.Windows.Forms.TextBox()
        Me.NewReportsScreenButton = New System.Windows.Forms.Button()
        Me.ReportProfilesConfigButton = New System.Windows.Forms.Button()
        Me.RedsysRedirectButton = New System.Windows.Forms.Button()
        Me.PayTeffWebButton = New System.Windows.Forms.Button()
        Me.BackofficeWebTabPage = New System.Windows.Forms.TabPage()
        Me.EwsGetDataButton = New System.Windows.Forms.Button()
        Me.ExcelBytesButton = New System.Windows.Forms.Button()
        Me.GetOngoingPublicationsButton = New System.Windows.Forms.Button()
        Me.GetSyncTemplatesButton = New System.Windows.Forms.Button()
        Me.ScreenCaptureTabPage = New System.Windows.Forms.TabPage()
        Me.ScreenCaptureQualityComboBox = New System.Windows.Forms.ComboBox()
        Me.ImageQualityLabel = New System.Windows.Forms.Label()
        Me.ScreenCaptureHeightNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ScreenCaptureWidthNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.TargetHeightLabel = New System.Windows.Forms.Label()
        Me.TargetWidthLabel = New System.Windows.Forms.Label()
        Me.CaptureScreenButton = New System.Windows.Forms.Button()
        Me.ScreenPreviewPictureBox = New System.Windows.Forms.PictureBox()
        Me.PaymentGatewaysTabPage = New System.Windows.Forms.TabPage()
        Me.EcopaynetGroupBox = New System.Windows.Forms.GroupBox()
        Me.EcopaynetGetStatusButton = New System.Windows.Forms.Button()
        Me.EcopaynetTransactionIdLabel = New System.Windows.Forms.Label()
        Me.EcopaynetTransactionUrlTextBox = New System.Windows.Forms.TextBox()
        Me.EcopaynetTransactionIdTextBox = New System.Windows.Forms.TextBox()
        Me.EcopaynetPayByLinkButton = New System.Windows.Forms.Button()
        Me.WebhooksTabPage = New System.Windows.Forms.TabPage()
        Me.OpenWebhookConfigButton = New System.Windows.Forms.Button()
        Me.LicensesTabPage = New System.Windows.Forms.TabPage()
        Me.PostalCodesFormButton = New System.Windows.Forms.Button()
        Me.LicenseHttpsRequestButton = New System.Windows.Forms.Button()
        Me.LicenseHttpRequestButton = New System.Windows.Forms.Button()
        Me.LicenseResultLabel = New System.Windows.Forms.Label()
        Me.LicenseProxyResponseTextBox = New System.Windows.Forms.TextBox()
        Me.AutoinvoiceTabPage = New System.Windows.Forms.TabPage()
        Me.AutoinvoiceProcessRequestsButton = New System.Windows.Forms.Button()
        Me.InvoiceNumberNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.AutoinvoicePublishConfigButton = New System.Windows.Forms.Button()
        Me.AutoinvoiceSeriesLabel = New System.Windows.Forms.Label()
        Me.AutoinvoiceSeriesTextBox = New System.Windows.Forms.TextBox()
        Me.AutoinvoiceNumberLabel = New System.Windows.Forms.Label()
        Me.AutoinvoiceUrlTextBox = New System.Windows.Forms.TextBox()
        Me.AutoinvoiceGenerateQrUrlButton = New System.Windows.Forms.Button()
        Me.ExcelFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.MarqueeTextsAdapter = New CapaDatos.DsSegundaPantallaTableAdapters.SegundaPantallaMarquesinaTextosTableAdapter()
        Me.SolDataSet = New Handys.DsSol()
        Me.GetFastFoodDefinitionButton = New System.Windows.Forms.Button()
        Me.MainTabControl.SuspendLayout()
        Me.SyleNexTabPage.SuspendLayout()
        Me.WebLinkRestApiTabPage.SuspendLayout()
        Me.OthersTabPage.SuspendLayout()
        Me.BackofficeWebTabPage.SuspendLayout()
        Me.ScreenCaptureTabPage.SuspendLayout()
        CType(Me.ScreenCaptureHeightNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScreenCaptureWidthNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScreenPreviewPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PaymentGatewaysTabPage.SuspendLayout()
        Me.EcopaynetGroupBox.SuspendLayout()
        Me.WebhooksTabPage.SuspendLayout()
        Me.LicensesTabPage.SuspendLayout()
        Me.AutoinvoiceTabPage.SuspendLayout()
        CType(Me.InvoiceNumberNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PublishTestDataButton
        '
        Me.PublishTestDataButton.Location = New System.Drawing.Point(15, 59)
        Me.PublishTestDataButton.Name = "ButtonPublicarDatosTestCAF"
        Me.PublishTestDataButton.Size = New System.Drawing.Size(122, 63)
        Me.PublishTestDataButton.TabIndex = 0
        Me.PublishTestDataButton.Text = "Publicar Datos Test" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CustomerAndFood"
        Me.PublishTestDataButton.UseVisualStyleBackColor = True
        '
        'ReadPublishedDataButton
        '
        Me.ReadPublishedDataButton.Location = New System.Drawing.Point(145, 128)
        Me.ReadPublishedDataButton.Name = "ButtonLeerDatosPublicados"
        Me.ReadPublishedDataButton.Size = New System.Drawing.Size(125, 63)
        Me.ReadPublishedDataButton.TabIndex = 1
        Me.ReadPublishedDataButton.Text = "Leer Datos Publicados"
        Me.ReadPublishedDataButton.UseVisualStyleBackColor = True
        '
        'GenerateShipmentDataButton
        '
        Me.GenerateShipmentDataButton.Location = New System.Drawing.Point(145, 59)
        Me.GenerateShipmentDataButton.Name = "ButtonGenerardatosCAF"
        Me.GenerateShipmentDataButton.Size = New System.Drawing.Size(125, 63)
        Me.GenerateShipmentDataButton.TabIndex = 2
        Me.GenerateShipmentDataButton.Text = "Generar Datos del Envio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CustomerAndFood"
        Me.GenerateShipmentDataButton.UseVisualStyleBackColor = True
        '
        'ExportSalesWeblinkButton
        '
        Me.ExportSalesWeblinkButton.Location = New System.Drawing.Point(6, 6)
        Me.ExportSalesWeblinkButton.Name = "ButtonExportarVentasGestionWeblink"
        Me.ExportSalesWeblinkButton.Size = New System.Drawing.Size(123, 64)
        Me.ExportSalesWeblinkButton.TabIndex = 3
        Me.ExportSalesWeblinkButton.Text = "Exportar Ventas Gestion Weblink"
        Me.ExportSalesWeblinkButton.UseVisualStyleBackColor = True
        '
        'MainTabControl
        '
        Me.MainTabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MainTabControl.Controls.Add(Me.SyleNexTabPage)
        Me.MainTabControl.Controls.Add(Me.WebLinkRestApiTabPage)
        Me.MainTabControl.Controls.Add(Me.OthersTabPage)
        Me.MainTabControl.Controls.Add(Me.BackofficeWebTabPage)
        Me.MainTabControl.Controls.Add(Me.ScreenCaptureTabPage)
        Me.MainTabControl.Controls.Add(Me.PaymentGatewaysTabPage)
        Me.MainTabControl.Controls.Add(Me.WebhooksTabPage)
        Me.MainTabControl.Controls.Add(Me.LicensesTabPage)
        Me.MainTabControl.Controls.Add(Me.AutoinvoiceTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(5, 5)
        Me.MainTabControl.Name = "TabControl1"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(843, 547)
        Me.MainTabControl.TabIndex = 4
        '
        'SyleNexTabPage
        '
        Me.SyleNexTabPage.Controls.Add(Me.ChangeCustomerModeButton)
        Me.SyleNexTabPage.Controls.Add(Me.GenerateRandomLocalNumberButton)
        Me.SyleNexTabPage.Controls.Add(Me.GetTransactionStatusButton)
        Me.SyleNexTabPage.Controls.Add(Me.ServiceUrlLabel)
        Me.SyleNexTabPage.Controls.Add(Me.AppUrlTextBox)
        Me.SyleNexTabPage.Controls.Add(Me.GetUrlButton)
        Me.SyleNexTabPage.Controls.Add(Me.CloseService120MinButton)
        Me.SyleNexTabPage.Controls.Add(Me.CloseService60MinButton)
        Me.SyleNexTabPage.Controls.Add(Me.CloseService30MinButton)
        Me.SyleNexTabPage.Controls.Add(Me.CloseServiceButton)
        Me.SyleNexTabPage.Controls.Add(Me.ServiceCloseDatePicker)
        Me.SyleNexTabPage.Controls.Add(Me.ServiceCloseDateTextBox)
        Me.SyleNexTabPage.Controls.Add(Me.ServiceCloseTimePicker)
        Me.SyleNexTabPage.Controls.Add(Me.OpenServiceButton)
        Me.SyleNexTabPage.Controls.Add(Me.CloseServiceUntilButton)
        Me.SyleNexTabPage.Controls.Add(Me.ServiceOpeningLabel)
        Me.SyleNexTabPage.Controls.Add(Me.ReadServiceCloseTimeButton)
        Me.SyleNexTabPage.Controls.Add(Me.JwtObtainedLabel)
        Me.SyleNexTabPage.Controls.Add(Me.JwtTokenTextBox)
        Me.SyleNexTabPage.Controls.Add(Me.TransactionIdLabel)
        Me.SyleNexTabPage.Controls.Add(Me.TransactionIdTextBox)
        Me.SyleNexTabPage.Controls.Add(Me.StartTransactionButton)
        Me.SyleNexTabPage.Controls.Add(Me.TestFinishTransactionButton)
        Me.SyleNexTabPage.Controls.Add(Me.GetJwtButton)
        Me.SyleNexTabPage.Controls.Add(Me.CallWaiterButton)
        Me.SyleNexTabPage.Controls.Add(Me.PublishMenuCheckBox)
        Me.SyleNexTabPage.Controls.Add(Me.PublishConnectionDataCheckBox)
        Me.SyleNexTabPage.Controls.Add(Me.PublishTestDataButton)
        Me.SyleNexTabPage.Controls.Add(Me.ReadPublishedDataButton)
        Me.SyleNexTabPage.Controls.Add(Me.GenerateShipmentDataButton)
        Me.SyleNexTabPage.Location = New System.Drawing.Point(4, 22)
        Me.SyleNexTabPage.Name = "TabPage1"
        Me.SyleNexTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SyleNexTabPage.Size = New System.Drawing.Size(835, 521)
        Me.SyleNexTabPage.TabIndex = 0
        Me.SyleNexTabPage.Text = "Custommer & Food"
        Me.SyleNexTabPage.UseVisualStyleBackColor = True
        '
        'ChangeCustomerModeButton
        '
        Me.ChangeCustomerModeButton.Location = New System.Drawing.Point(195, 260)
        Me.ChangeCustomerModeButton.Name = "ButtonCambiarModoCustomer"
        Me.ChangeCustomerModeButton.Size = New System.Drawing.Size(383, 32)
        Me.ChangeCustomerModeButton.TabIndex = 26
        Me.ChangeCustomerModeButton.Text = "Cambiar Modo Customer & Food"
        Me.ChangeCustomerModeButton.UseVisualStyleBackColor = True
        '
        'GenerateRandomLocalNumberButton
        '
        Me.GenerateRandomLocalNumberButton.Location = New System.Drawing.Point(278, 150)
        Me.GenerateRandomLocalNumberButton.Name = "ButtonGenerarNumeroLocalRandom"
        Me.GenerateRandomLocalNumberButton.Size = New System.Drawing.Size(142, 35)
        Me.GenerateRandomLocalNumberButton.TabIndex = 25
        Me.GenerateRandomLocalNumberButton.Text = "Generar número local Random (Demo)"
        Me.GenerateRandomLocalNumberButton.UseVisualStyleBackColor = True
        '
        'GetTransactionStatusButton
        '
        Me.GetTransactionStatusButton.Location = New System.Drawing.Point(278, 82)
        Me.GetTransactionStatusButton.Name = "ButtonDameEstadoTransaccion"
        Me.GetTransactionStatusButton.Size = New System.Drawing.Size(143, 61)
        Me.GetTransactionStatusButton.TabIndex = 24
        Me.GetTransactionStatusButton.Text = "Dame Estado Transaccion"
        Me.GetTransactionStatusButton.UseVisualStyleBackColor = True
        '
        'ServiceUrlLabel
        '
        Me.ServiceUrlLabel.AutoSize = True
        Me.ServiceUrlLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceUrlLabel.Location = New System.Drawing.Point(429, 204)
        Me.ServiceUrlLabel.Name = "Label3"
        Me.ServiceUrlLabel.Size = New System.Drawing.Size(51, 13)
        Me.ServiceUrlLabel.TabIndex = 23
        Me.ServiceUrlLabel.Text = "Url APP"
        '
        'AppUrlTextBox
        '
        Me.AppUrlTextBox.Location = New System.Drawing.Point(432, 225)
        Me.AppUrlTextBox.Name = "TextBoxUrlApp"
        Me.AppUrlTextBox.Size = New System.Drawing.Size(125, 20)
        Me.AppUrlTextBox.TabIndex = 22
        '
        'GetUrlButton
        '
        Me.GetUrlButton.Location = New System.Drawing.Point(302, 197)
        Me.GetUrlButton.Name = "ButtonGetUrlCAF"
        Me.GetUrlButton.Size = New System.Drawing.Size(125, 48)
        Me.GetUrlButton.TabIndex = 21
        Me.GetUrlButton.Text = "Obtener Url"
        Me.GetUrlButton.UseVisualStyleBackColor = True
        '
        'CloseService120MinButton
        '
        Me.CloseService120MinButton.Location = New System.Drawing.Point(402, 388)
        Me.CloseService120MinButton.Name = "CerrarServicio120minCAF"
        Me.CloseService120MinButton.Size = New System.Drawing.Size(176, 38)
        Me.CloseService120MinButton.TabIndex = 20
        Me.CloseService120MinButton.Text = "Cerrar Servicio 2 horas"
        Me.CloseService120MinButton.UseVisualStyleBackColor = True
        '
        'CloseService60MinButton
        '
        Me.CloseService60MinButton.Location = New System.Drawing.Point(402, 344)
        Me.CloseService60MinButton.Name = "CerrarServicio60minCAF"
        Me.CloseService60MinButton.Size = New System.Drawing.Size(176, 38)
        Me.CloseService60MinButton.TabIndex = 19
        Me.CloseService60MinButton.Text = "Cerrar Servicio 1 hora"
        Me.CloseService60MinButton.UseVisualStyleBackColor = True
        '
        'CloseService30MinButton
        '
        Me.CloseService30MinButton.Location = New System.Drawing.Point(402, 298)
        Me.CloseService30MinButton.Name = "CerrarServicio30minCAF"
        Me.CloseService30MinButton.Size = New System.Drawing.Size(176, 40)
        Me.CloseService30MinButton.TabIndex = 18
        Me.CloseService30MinButton.Text = "Cerrar Servicio 30 minutos"
        Me.CloseService30MinButton.UseVisualStyleBackColor = True
        '
        'CloseServiceButton
        '
        Me.CloseServiceButton.Location = New System.Drawing.Point(187, 298)
        Me.CloseServiceButton.Name = "CerrarServicio"
        Me.CloseServiceButton.Size = New System.Drawing.Size(209, 52)
        Me.CloseServiceButton.TabIndex = 17
        Me.CloseServiceButton.Text = "Cerrar Servicio"
        Me.CloseServiceButton.UseVisualStyleBackColor = True
        '
        'ServiceCloseDatePicker
        '
        Me.ServiceCloseDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ServiceCloseDatePicker.Location = New System.Drawing.Point(187, 413)
        Me.ServiceCloseDatePicker.Name = "DateTimePickerFechaCierreServicio"
        Me.ServiceCloseDatePicker.Size = New System.Drawing.Size(118, 20)
        Me.ServiceCloseDatePicker.TabIndex = 16
        '
        'ServiceCloseDateTextBox
        '
        Me.ServiceCloseDateTextBox.Enabled = False
        Me.ServiceCloseDateTextBox.Location = New System.Drawing.Point(21, 414)
        Me.ServiceCloseDateTextBox.Name = "TextBoxFechaCierreServicio"
        Me.ServiceCloseDateTextBox.Size = New System.Drawing.Size(160, 20)
        Me.ServiceCloseDateTextBox.TabIndex = 15
        '
        'ServiceCloseTimePicker
        '
        Me.ServiceCloseTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.ServiceCloseTimePicker.Location = New System.Drawing.Point(311, 413)
        Me.ServiceCloseTimePicker.Name = "DateTimePickerHoraCierreServicio"
        Me.ServiceCloseTimePicker.Size = New System.Drawing.Size(85, 20)
        Me.ServiceCloseTimePicker.TabIndex = 14
        '
        'OpenServiceButton
        '
        Me.OpenServiceButton.Location = New System.Drawing.Point(21, 296)
        Me.OpenServiceButton.Name = "AbrirServicioCAF"
        Me.OpenServiceButton.Size = New System.Drawing.Size(160, 56)
        Me.OpenServiceButton.TabIndex = 6
        Me.OpenServiceButton.Text = "Abrir Servicio"
        Me.OpenServiceButton.UseVisualStyleBackColor = True
        '
        'CloseServiceUntilButton
        '
        Me.CloseServiceUntilButton.Location = New System.Drawing.Point(187, 356)
        Me.CloseServiceUntilButton.Name = "CerrarServicioHastaCAF"
        Me.CloseServiceUntilButton.Size = New System.Drawing.Size(209, 52)
        Me.CloseServiceUntilButton.TabIndex = 7
        Me.CloseServiceUntilButton.Text = "Cerrar Servicio Hasta"
        Me.CloseServiceUntilButton.UseVisualStyleBackColor = True
        '
        'ServiceOpeningLabel
        '
        Me.ServiceOpeningLabel.AutoSize = True
        Me.ServiceOpeningLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceOpeningLabel.Location = New System.Drawing.Point(18, 271)
        Me.ServiceOpeningLabel.Name = "Label2"
        Me.ServiceOpeningLabel.Size = New System.Drawing.Size(171, 13)
        Me.ServiceOpeningLabel.TabIndex = 13
        Me.ServiceOpeningLabel.Text = "Apertura / Cierre del servicio"
        '
        'ReadServiceCloseTimeButton
        '
        Me.ReadServiceCloseTimeButton.Location = New System.Drawing.Point(21, 356)
        Me.ReadServiceCloseTimeButton.Name = "LeerHoraCierreServicioCAF"
        Me.ReadServiceCloseTimeButton.Size = New System.Drawing.Size(160, 56)
        Me.ReadServiceCloseTimeButton.TabIndex = 8
        Me.ReadServiceCloseTimeButton.Text = "Leer Hora De Cierre del servicio"
        Me.ReadServiceCloseTimeButton.UseVisualStyleBackColor = True
        '
        'JwtObtainedLabel
        '
        Me.JwtObtainedLabel.AutoSize = True
        Me.JwtObtainedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JwtObtainedLabel.Location = New System.Drawing.Point(142, 204)
        Me.JwtObtainedLabel.Name = "Label1"
        Me.JwtObtainedLabel.Size = New System.Drawing.Size(88, 13)
        Me.JwtObtainedLabel.TabIndex = 11
        Me.JwtObtainedLabel.Text = "JWT Obtenido"
        '
        'JwtTokenTextBox
        '
        Me.JwtTokenTextBox.Location = New System.Drawing.Point(145, 225)
        Me.JwtTokenTextBox.Name = "TextBoxTokenJWT"
        Me.JwtTokenTextBox.Size = New System.Drawing.Size(125, 20)
        Me.JwtTokenTextBox.TabIndex = 10
        '
        'TransactionIdLabel
        '
        Me.TransactionIdLabel.AutoSize = True
        Me.TransactionIdLabel.Location = New System.Drawing.Point(424, 85)
        Me.TransactionIdLabel.Name = "LabelIdTransaccion"
        Me.TransactionIdLabel.Size = New System.Drawing.Size(80, 13)
        Me.TransactionIdLabel.TabIndex = 9
        Me.TransactionIdLabel.Text = "ID Transacción"
        '
        'TransactionIdTextBox
        '
        Me.TransactionIdTextBox.Location = New System.Drawing.Point(427, 103)
        Me.TransactionIdTextBox.Name = "TextBoxIDTransaccion"
        Me.TransactionIdTextBox.Size = New System.Drawing.Size(141, 20)
        Me.TransactionIdTextBox.TabIndex = 8
        '
        'StartTransactionButton
        '
        Me.StartTransactionButton.Location = New System.Drawing.Point(278, 14)
        Me.StartTransactionButton.Name = "ButtonIniciarTransaccion"
        Me.StartTransactionButton.Size = New System.Drawing.Size(291, 61)
        Me.StartTransactionButton.TabIndex = 7
        Me.StartTransactionButton.Text = "Iniciar Transacción (Tiene que existir una mesa con lineas con un Total de 2.1€) |" &
    " Forma de PAGO 5 (tiene que existir)"
        Me.StartTransactionButton.UseVisualStyleBackColor = True
        '
        'TestFinishTransactionButton
        '
        Me.TestFinishTransactionButton.Enabled = False
        Me.TestFinishTransactionButton.Location = New System.Drawing.Point(426, 129)
        Me.TestFinishTransactionButton.Name = "ButtonTestFinalizarTransaccion"
        Me.TestFinishTransactionButton.Size = New System.Drawing.Size(142, 56)
        Me.TestFinishTransactionButton.TabIndex = 6
        Me.TestFinishTransactionButton.Text = "Finalizar transacción (Tiene que existir una mesa con lineas)"
        Me.TestFinishTransactionButton.UseVisualStyleBackColor = True
        '
        'GetJwtButton
        '
        Me.GetJwtButton.Location = New System.Drawing.Point(15, 197)
        Me.GetJwtButton.Name = "ButtonObtenerJWT"
        Me.GetJwtButton.Size = New System.Drawing.Size(125, 48)
        Me.GetJwtButton.TabIndex = 5
        Me.GetJwtButton.Text = "Obtener JWT API CAF"
        Me.GetJwtButton.UseVisualStyleBackColor = True
        '
        'CallWaiterButton
        '
        Me.CallWaiterButton.Location = New System.Drawing.Point(15, 128)
        Me.CallWaiterButton.Name = "ButtonLlamarAlCamarero"
        Me.CallWaiterButton.Size = New System.Drawing.Size(125, 63)
        Me.CallWaiterButton.TabIndex = 5
        Me.CallWaiterButton.Text = "Llamar al camarero"
        Me.CallWaiterButton.UseVisualStyleBackColor = True
        '
        'PublishMenuCheckBox
        '
        Me.PublishMenuCheckBox.AutoSize = True
        Me.PublishMenuCheckBox.Location = New System.Drawing.Point(15, 36)
        Me.PublishMenuCheckBox.Name = "CheckBoxPublicarCarta"
        Me.PublishMenuCheckBox.Size = New System.Drawing.Size(92, 17)
        Me.PublishMenuCheckBox.TabIndex = 4
        Me.PublishMenuCheckBox.Text = "Publicar Carta"
        Me.PublishMenuCheckBox.UseVisualStyleBackColor = True
        '
        'PublishConnectionDataCheckBox
        '
        Me.PublishConnectionDataCheckBox.AutoSize = True
        Me.PublishConnectionDataCheckBox.Location = New System.Drawing.Point(15, 13)
        Me.PublishConnectionDataCheckBox.Name = "CheckBoxPublicarDatosConexion"
        Me.PublishConnectionDataCheckBox.Size = New System.Drawing.Size(187, 17)
        Me.PublishConnectionDataCheckBox.TabIndex = 3
        Me.PublishConnectionDataCheckBox.Text = "Publicar Datos Conexión con TPV"
        Me.PublishConnectionDataCheckBox.UseVisualStyleBackColor = True
        '
        'WebLinkRestApiTabPage
        '
        Me.WebLinkRestApiTabPage.Controls.Add(Me.GetFastFoodDefinitionButton)
        Me.WebLinkRestApiTabPage.Controls.Add(Me.ExportSalesWeblinkButton)
        Me.WebLinkRestApiTabPage.Location = New System.Drawing.Point(4, 22)
        Me.WebLinkRestApiTabPage.Name = "TabPage2"
        Me.WebLinkRestApiTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.WebLinkRestApiTabPage.Size = New System.Drawing.Size(835, 521)
        Me.WebLinkRestApiTabPage.TabIndex = 1
        Me.WebLinkRestApiTabPage.Text = "WebLink RestAPI"
        Me.WebLinkRestApiTabPage.UseVisualStyleBackColor = True
        '
        'OthersTabPage
        '
        Me.OthersTabPage.Controls.Add(Me.GetGuidButton)
        Me.OthersTabPage.Controls.Add(Me.GetIntButton)
        Me.OthersTabPage.Controls.Add(Me.GuidIntLabel)
        Me.OthersTabPage.Controls.Add(Me.GuidToIntTextBox)
        Me.OthersTabPage.Controls.Add(Me.NewReportsScreenButton)
        Me.OthersTabPage.Controls.Add(Me.ReportProfilesConfigButton)
        Me.OthersTabPage.Controls.Add(Me.RedsysRedirectButton)
        Me.OthersTabPage.Controls.Add(Me.PayTeffWebButton)
        Me.OthersTabPage.Location = New System.Drawing.Point(4, 22)
        Me.OthersTabPage.Name = "TabPage3"
        Me.OthersTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.OthersTabPage.Size = New System.Drawing.Size(835, 521)
        Me.OthersTabPage.TabIndex = 2
        Me.OthersTabPage.Text = "Otros"
        Me.OthersTabPage.UseVisualStyleBackColor = True
        '
        'GetGuidButton
        '
        Me.GetGuidButton.Location = New System.Drawing.Point(391, 118)
        Me.GetGuidButton.Name = "ButtonGetGuid"
        Me.GetGuidButton.Size = New System.Drawing.Size(77, 20)
        Me.GetGuidButton.TabIndex = 11
        Me.GetGuidButton.Text = "Get guid"
        Me.GetGuidButton.UseVisualStyleBackColor = True
        '
        'GetIntButton
        '
        Me.GetIntButton.Location = New System.Drawing.Point(308, 118)
        Me.GetIntButton.Name = "ButtonGetInt"
        Me.GetIntButton.Size = New System.Drawing.Size(77, 20)
        Me.GetIntButton.TabIndex = 10
        Me.GetIntButton.Text = "Get Int"
        Me.GetIntButton.UseVisualStyleBackColor = True
        '
        'GuidIntLabel
        '
        Me.GuidIntLabel.AutoSize = True
        Me.GuidIntLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuidIntLabel.Location = New System.Drawing.Point(15, 99)
        Me.GuidIntLabel.Name = "Label7"
        Me.GuidIntLabel.Size = New System.Drawing.Size(145, 13)
        Me.GuidIntLabel.TabIndex = 9
        Me.GuidIntLabel.Text = "Guid To Int / Int to Guid"
        '
        'GuidToIntTextBox
        '
        Me.GuidToIntTextBox.Location = New System.Drawing.Point(15, 118)
        Me.GuidToIntTextBox.Name = "TextBoxGuidToInt"
        Me.GuidToIntTextBox.Size = New System.Drawing.Size(287, 20)
        Me.GuidToIntTextBox.TabIndex = 8
        '
        'NewReportsScreenButton
        '
        Me.NewReportsScreenButton.Location = New System.Drawing.Point(392, 7)
        Me.NewReportsScreenButton.Name = "ButtonNuevaPantallaInformes"
        Me.NewReportsScreenButton.Size = New System.Drawing.Size(104, 63)
        Me.NewReportsScreenButton.TabIndex = 7
        Me.NewReportsScreenButton.Text = "Nueva pantalla de informes"
        Me.NewReportsScreenButton.UseVisualStyleBackColor = True
        '
        'ReportProfilesConfigButton
        '
        Me.ReportProfilesConfigButton.Location = New System.Drawing.Point(265, 7)
        Me.ReportProfilesConfigButton.Name = "ButtonConfigPerfilesInformes"
        Me.ReportProfilesConfigButton.Size = New System.Drawing.Size(121, 63)
        Me.ReportProfilesConfigButton.TabIndex = 6
        Me.ReportProfilesConfigButton.Text = "Configuración de Perfiles de Informes"
        Me.ReportProfilesConfigButton.UseVisualStyleBackColor = True
        '
        'RedsysRedirectButton
        '
        Me.RedsysRedirectButton.Location = New System.Drawing.Point(135, 6)
        Me.RedsysRedirectButton.Name = "ButtonRedsysRedirect"
        Me.RedsysRedirectButton.Size = New System.Drawing.Size(123, 64)
        Me.RedsysRedirectButton.TabIndex = 5
        Me.RedsysRedirectButton.Text = "Pasarela de pago Redsys Web (Pago por redirección)"
        Me.RedsysRedirectButton.UseVisualStyleBackColor = True
        '
        'PayTeffWebButton
        '
        Me.PayTeffWebButton.Location = New System.Drawing.Point(6, 6)
        Me.PayTeffWebButton.Name = "ButtonPayteffOnlineTransaction"
        Me.PayTeffWebButton.Size = New System.Drawing.Size(123, 64)
        Me.PayTeffWebButton.TabIndex = 4
        Me.PayTeffWebButton.Text = "Pasarela de pago PayTeff Web"
        Me.PayTeffWebButton.UseVisualStyleBackColor = True
        '
        'BackofficeWebTabPage
        '
        Me.BackofficeWebTabPage.Controls.Add(Me.EwsGetDataButton)
        Me.BackofficeWebTabPage.Controls.Add(Me.ExcelBytesButton)
        Me.BackofficeWebTabPage.Controls.Add(Me.GetOngoingPublicationsButton)
        Me.BackofficeWebTabPage.Controls.Add(Me.GetSyncTemplatesButton)
        Me.BackofficeWebTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BackofficeWebTabPage.Name = "TabPage4"
        Me.BackofficeWebTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.BackofficeWebTabPage.Size = New System.Drawing.Size(835, 521)
        Me.BackofficeWebTabPage.TabIndex = 3
        Me.BackofficeWebTabPage.Text = "Backoffice WEB"
        Me.BackofficeWebTabPage.UseVisualStyleBackColor = True
        '
        'EwsGetDataButton
        '
        Me.EwsGetDataButton.Location = New System.Drawing.Point(390, 7)
        Me.EwsGetDataButton.Name = "ewsGetDataButton"
        Me.EwsGetDataButton.Size = New System.Drawing.Size(123, 64)
        Me.EwsGetDataButton.TabIndex = 7
        Me.EwsGetDataButton.Text = "ewsGetData"
        Me.EwsGetDataButton.UseVisualStyleBackColor = True
        '
        'ExcelBytesButton
        '
        Me.ExcelBytesButton.Location = New System.Drawing.Point(265, 7)
        Me.ExcelBytesButton.Name = "Button1"
        Me.ExcelBytesButton.Size = New System.Drawing.Size(119, 63)
        Me.ExcelBytesButton.TabIndex = 6
        Me.ExcelBytesButton.Text = "Obtener los bytes de un fiechero excel"
        Me.ExcelBytesButton.UseVisualStyleBackColor = True
        '
        'GetOngoingPublicationsButton
        '
        Me.GetOngoingPublicationsButton.Location = New System.Drawing.Point(135, 6)
        Me.GetOngoingPublicationsButton.Name = "ButtonObtenerPublicacionesEnCurso"
        Me.GetOngoingPublicationsButton.Size = New System.Drawing.Size(123, 64)
        Me.GetOngoingPublicationsButton.TabIndex = 5
        Me.GetOngoingPublicationsButton.Text = "Obtener publicaciones en curso"
        Me.GetOngoingPublicationsButton.UseVisualStyleBackColor = True
        '
        'GetSyncTemplatesButton
        '
        Me.GetSyncTemplatesButton.Location = New System.Drawing.Point(6, 6)
        Me.GetSyncTemplatesButton.Name = "ButtonObtenerPlantillasEnvioSincronizacion"
        Me.GetSyncTemplatesButton.Size = New System.Drawing.Size(123, 64)
        Me.GetSyncTemplatesButton.TabIndex = 4
        Me.GetSyncTemplatesButton.Text = "Obtener plantillas de envío de datos Sincronización"
        Me.GetSyncTemplatesButton.UseVisualStyleBackColor = True
        '
        'ScreenCaptureTabPage
        '
        Me.ScreenCaptureTabPage.Controls.Add(Me.ScreenCaptureQualityComboBox)
        Me.ScreenCaptureTabPage.Controls.Add(Me.ImageQualityLabel)
        Me.ScreenCaptureTabPage.Controls.Add(Me.ScreenCaptureHeightNumericUpDown)
        Me.ScreenCaptureTabPage.Controls.Add(Me.ScreenCaptureWidthNumericUpDown)
        Me.ScreenCaptureTabPage.Controls.Add(Me.TargetHeightLabel)
        Me.ScreenCaptureTabPage.Controls.Add(Me.TargetWidthLabel)
        Me.ScreenCaptureTabPage.Controls.Add(Me.CaptureScreenButton)
        Me.ScreenCaptureTabPage.Controls.Add(Me.ScreenPreviewPictureBox)
        Me.ScreenCaptureTabPage.Location = New System.Drawing.Point(4, 22)
        Me.ScreenCaptureTabPage.Name = "TabPage5"
        Me.ScreenCaptureTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ScreenCaptureTabPage.Size = New System.Drawing.Size(835, 521)
        Me.ScreenCaptureTabPage.TabIndex = 4
        Me.ScreenCaptureTabPage.Text = "Capturador de pantalla"
        Me.ScreenCaptureTabPage.UseVisualStyleBackColor = True
        '
        'ScreenCaptureQualityComboBox
        '
        Me.ScreenCaptureQualityComboBox.FormattingEnabled = True
        Me.ScreenCaptureQualityComboBox.Items.AddRange(New Object() {"Muy Baja", "Baja", "Media", "Alta", "Muy Alta"})
        Me.ScreenCaptureQualityComboBox.Location = New System.Drawing.Point(493, 8)
        Me.ScreenCaptureQualityComboBox.Name = "ScreenCaptureQualityComboBox"
        Me.ScreenCaptureQualityComboBox.Size = New System.Drawing.Size(84, 21)
        Me.ScreenCaptureQualityComboBox.TabIndex = 7
        '
        'ImageQualityLabel
        '
        Me.ImageQualityLabel.AutoSize = True
        Me.ImageQualityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageQualityLabel.Location = New System.Drawing.Point(393, 11)
        Me.ImageQualityLabel.Name = "Label5"
        Me.ImageQualityLabel.Size = New System.Drawing.Size(94, 13)
        Me.ImageQualityLabel.TabIndex = 6
        Me.ImageQualityLabel.Text = "Calidad Imagen"
        '
        'ScreenCaptureHeightNumericUpDown
        '
        Me.ScreenCaptureHeightNumericUpDown.Location = New System.Drawing.Point(289, 9)
        Me.ScreenCaptureHeightNumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.ScreenCaptureHeightNumericUpDown.Name = "ScreenCaptureHeigthNumericUpDown"
        Me.ScreenCaptureHeightNumericUpDown.Size = New System.Drawing.Size(78, 20)
        Me.ScreenCaptureHeightNumericUpDown.TabIndex = 5
        Me.ScreenCaptureHeightNumericUpDown.Value = New Decimal(New Integer() {1080, 0, 0, 0})
        '
        'ScreenCaptureWidthNumericUpDown
        '
        Me.ScreenCaptureWidthNumericUpDown.Location = New System.Drawing.Point(97, 9)
        Me.ScreenCaptureWidthNumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.ScreenCaptureWidthNumericUpDown.Name = "ScreenCaptureWidthNumericUpDown"
        Me.ScreenCaptureWidthNumericUpDown.Size = New System.Drawing.Size(78, 20)
        Me.ScreenCaptureWidthNumericUpDown.TabIndex = 4
        Me.ScreenCaptureWidthNumericUpDown.Value = New Decimal(New Integer() {1920, 0, 0, 0})
        '
        'TargetHeightLabel
        '
        Me.TargetHeightLabel.AutoSize = True
        Me.TargetHeightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetHeightLabel.Location = New System.Drawing.Point(194, 11)
        Me.TargetHeightLabel.Name = "Label4"
        Me.TargetHeightLabel.Size = New System.Drawing.Size(89, 13)
        Me.TargetHeightLabel.TabIndex = 3
        Me.TargetHeightLabel.Text = "Height destino"
        '
        'TargetWidthLabel
        '
        Me.TargetWidthLabel.AutoSize = True
        Me.TargetWidthLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetWidthLabel.Location = New System.Drawing.Point(6, 11)
        Me.TargetWidthLabel.Name = "LblWidth"
        Me.TargetWidthLabel.Size = New System.Drawing.Size(85, 13)
        Me.TargetWidthLabel.TabIndex = 2
        Me.TargetWidthLabel.Text = "Width destino"
        '
        'CaptureScreenButton
        '
        Me.CaptureScreenButton.Location = New System.Drawing.Point(6, 35)
        Me.CaptureScreenButton.Name = "ButtonCapturarPantalla"
        Me.CaptureScreenButton.Size = New System.Drawing.Size(571, 33)
        Me.CaptureScreenButton.TabIndex = 1
        Me.CaptureScreenButton.Text = "Capturar pantalla"
        Me.CaptureScreenButton.UseVisualStyleBackColor = True
        '
        'ScreenPreviewPictureBox
        '
        Me.ScreenPreviewPictureBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ScreenPreviewPictureBox.Location = New System.Drawing.Point(6, 74)
        Me.ScreenPreviewPictureBox.Name = "PictureBox1"
        Me.ScreenPreviewPictureBox.Size = New System.Drawing.Size(180, 0)
        Me.ScreenPreviewPictureBox.TabIndex = 0
        Me.ScreenPreviewPictureBox.TabStop = False
        '
        'PaymentGatewaysTabPage
        '
        Me.PaymentGatewaysTabPage.Controls.Add(Me.EcopaynetGroupBox)
        Me.PaymentGatewaysTabPage.Location = New System.Drawing.Point(4, 22)
        Me.PaymentGatewaysTabPage.Name = "TabPage6"
        Me.PaymentGatewaysTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.PaymentGatewaysTabPage.Size = New System.Drawing.Size(835, 521)
        Me.PaymentGatewaysTabPage.TabIndex = 5
        Me.PaymentGatewaysTabPage.Text = "Pasarelas de pago"
        Me.PaymentGatewaysTabPage.UseVisualStyleBackColor = True
        '
        'EcopaynetGroupBox
        '
        Me.EcopaynetGroupBox.Controls.Add(Me.EcopaynetGetStatusButton)
        Me.EcopaynetGroupBox.Controls.Add(Me.EcopaynetTransactionIdLabel)
        Me.EcopaynetGroupBox.Controls.Add(Me.EcopaynetTransactionUrlTextBox)
        Me.EcopaynetGroupBox.Controls.Add(Me.EcopaynetTransactionIdTextBox)
        Me.EcopaynetGroupBox.Controls.Add(Me.EcopaynetPayByLinkButton)
        Me.EcopaynetGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EcopaynetGroupBox.Location = New System.Drawing.Point(6, 6)
        Me.EcopaynetGroupBox.Name = "GroupBox1"
        Me.EcopaynetGroupBox.Size = New System.Drawing.Size(575, 151)
        Me.EcopaynetGroupBox.TabIndex = 0
        Me.EcopaynetGroupBox.TabStop = False
        Me.EcopaynetGroupBox.Text = "Ecopaynet Webservice Ixverention"
        '
        'EcopaynetGetStatusButton
        '
        Me.EcopaynetGetStatusButton.Location = New System.Drawing.Point(249, 62)
        Me.EcopaynetGetStatusButton.Name = "Button2"
        Me.EcopaynetGetStatusButton.Size = New System.Drawing.Size(176, 30)
        Me.EcopaynetGetStatusButton.TabIndex = 27
        Me.EcopaynetGetStatusButton.Text = "Dame Estado Transaccion"
        Me.EcopaynetGetStatusButton.UseVisualStyleBackColor = True
        '
        'EcopaynetTransactionIdLabel
        '
        Me.EcopaynetTransactionIdLabel.AutoSize = True
        Me.EcopaynetTransactionIdLabel.Location = New System.Drawing.Point(246, 20)
        Me.EcopaynetTransactionIdLabel.Name = "Label6"
        Me.EcopaynetTransactionIdLabel.Size = New System.Drawing.Size(94, 13)
        Me.EcopaynetTransactionIdLabel.TabIndex = 26
        Me.EcopaynetTransactionIdLabel.Text = "ID Transacción"
        '
        'EcopaynetTransactionUrlTextBox
        '
        Me.EcopaynetTransactionUrlTextBox.Location = New System.Drawing.Point(7, 98)
        Me.EcopaynetTransactionUrlTextBox.Name = "Ecopaynet_TextBoxUrlTransaccion"
        Me.EcopaynetTransactionUrlTextBox.ReadOnly = True
        Me.EcopaynetTransactionUrlTextBox.Size = New System.Drawing.Size(418, 20)
        Me.EcopaynetTransactionUrlTextBox.TabIndex = 25
        '
        'EcopaynetTransactionIdTextBox
        '
        Me.EcopaynetTransactionIdTextBox.Location = New System.Drawing.Point(249, 36)
        Me.EcopaynetTransactionIdTextBox.Name = "Ecopaynet_IdTransaccion"
        Me.EcopaynetTransactionIdTextBox.Size = New System.Drawing.Size(176, 20)
        Me.EcopaynetTransactionIdTextBox.TabIndex = 25
        '
        'EcopaynetPayByLinkButton
        '
        Me.EcopaynetPayByLinkButton.Location = New System.Drawing.Point(7, 20)
        Me.EcopaynetPayByLinkButton.Name = "Button_Ecopaynet_PayByLink"
        Me.EcopaynetPayByLinkButton.Size = New System.Drawing.Size(233, 72)
        Me.EcopaynetPayByLinkButton.TabIndex = 0
        Me.EcopaynetPayByLinkButton.Text = "Pay By Link - Iniciar Transacción (Tiene que existir una mesa con lineas con un To" &
    "tal de 2.1€) | Forma de PAGO 5 (tiene que existir)"
        Me.EcopaynetPayByLinkButton.UseVisualStyleBackColor = True
        '
        'WebhooksTabPage
        '
        Me.WebhooksTabPage.Controls.Add(Me.OpenWebhookConfigButton)
        Me.WebhooksTabPage.Location = New System.Drawing.Point(4, 22)
        Me.WebhooksTabPage.Name = "TabPage7"
        Me.WebhooksTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.WebhooksTabPage.Size = New System.Drawing.Size(835, 521)
        Me.WebhooksTabPage.TabIndex = 6
        Me.WebhooksTabPage.Text = "Webhooks"
        Me.WebhooksTabPage.UseVisualStyleBackColor = True
        '
        'OpenWebhookConfigButton
        '
        Me.OpenWebhookConfigButton.Location = New System.Drawing.Point(19, 17)
        Me.OpenWebhookConfigButton.Name = "ButtonOpenConfig"
        Me.OpenWebhookConfigButton.Size = New System.Drawing.Size(141, 53)
        Me.OpenWebhookConfigButton.TabIndex = 0
        Me.OpenWebhookConfigButton.Text = "Abrir Configuración"
        Me.OpenWebhookConfigButton.UseVisualStyleBackColor = True
        '
        'LicensesTabPage
        '
        Me.LicensesTabPage.Controls.Add(Me.PostalCodesFormButton)
        Me.LicensesTabPage.Controls.Add(Me.LicenseHttpsRequestButton)
        Me.LicensesTabPage.Controls.Add(Me.LicenseHttpRequestButton)
        Me.LicensesTabPage.Controls.Add(Me.LicenseResultLabel)
        Me.LicensesTabPage.Controls.Add(Me.LicenseProxyResponseTextBox)
        Me.LicensesTabPage.Location = New System.Drawing.Point(4, 22)
        Me.LicensesTabPage.Name = "TabPage8"
        Me.LicensesTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.LicensesTabPage.Size = New System.Drawing.Size(835, 521)
        Me.LicensesTabPage.TabIndex = 7
        Me.LicensesTabPage.Text = "Licencias"
        Me.LicensesTabPage.UseVisualStyleBackColor = True
        '
        'PostalCodesFormButton
        '
        Me.PostalCodesFormButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCodesFormButton.Location = New System.Drawing.Point(22, 149)
        Me.PostalCodesFormButton.Name = "ButtonFormularioCodigosPostales"
        Me.PostalCodesFormButton.Size = New System.Drawing.Size(324, 58)
        Me.PostalCodesFormButton.TabIndex = 4
        Me.PostalCodesFormButton.Text = "Abrir formulario de códigos postales"
        Me.PostalCodesFormButton.UseVisualStyleBackColor = True
        '
        'LicenseHttpsRequestButton
        '
        Me.LicenseHttpsRequestButton.Location = New System.Drawing.Point(215, 17)
        Me.LicenseHttpsRequestButton.Name = "ButtonLicenciasHttpsRequest"
        Me.LicenseHttpsRequestButton.Size = New System.Drawing.Size(173, 45)
        Me.LicenseHttpsRequestButton.TabIndex = 3
        Me.LicenseHttpsRequestButton.Text = "Proxy Https Request"
        Me.LicenseHttpsRequestButton.UseVisualStyleBackColor = True
        '
        'LicenseHttpRequestButton
        '
        Me.LicenseHttpRequestButton.Location = New System.Drawing.Point(22, 17)
        Me.LicenseHttpRequestButton.Name = "ButtonLicenciasHttpRequest"
        Me.LicenseHttpRequestButton.Size = New System.Drawing.Size(173, 45)
        Me.LicenseHttpRequestButton.TabIndex = 2
        Me.LicenseHttpRequestButton.Text = "Proxy Http Request"
        Me.LicenseHttpRequestButton.UseVisualStyleBackColor = True
        '
        'LicenseResultLabel
        '
        Me.LicenseResultLabel.AutoSize = True
        Me.LicenseResultLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicenseResultLabel.Location = New System.Drawing.Point(19, 74)
        Me.LicenseResultLabel.Name = "Label8"
        Me.LicenseResultLabel.Size = New System.Drawing.Size(116, 13)
        Me.LicenseResultLabel.TabIndex = 1
        Me.LicenseResultLabel.Text = "Resultado consulta"
        '
        'LicenseProxyResponseTextBox
        '
        Me.LicenseProxyResponseTextBox.Location = New System.Drawing.Point(22, 90)
        Me.LicenseProxyResponseTextBox.Name = "TextBoxRespuestaProxyLicencias"
        Me.LicenseProxyResponseTextBox.Size = New System.Drawing.Size(536, 20)
        Me.LicenseProxyResponseTextBox.TabIndex = 0
        '
        'AutoinvoiceTabPage
        '
        Me.AutoinvoiceTabPage.Controls.Add(Me.AutoinvoiceProcessRequestsButton)
        Me.AutoinvoiceTabPage.Controls.Add(Me.InvoiceNumberNumericUpDown)
        Me.AutoinvoiceTabPage.Controls.Add(Me.AutoinvoicePublishConfigButton)
        Me.AutoinvoiceTabPage.Controls.Add(Me.AutoinvoiceSeriesLabel)
        Me.AutoinvoiceTabPage.Controls.Add(Me.AutoinvoiceSeriesTextBox)
        Me.AutoinvoiceTabPage.Controls.Add(Me.AutoinvoiceNumberLabel)
        Me.AutoinvoiceTabPage.Controls.Add(Me.AutoinvoiceUrlTextBox)
        Me.AutoinvoiceTabPage.Controls.Add(Me.AutoinvoiceGenerateQrUrlButton)
        Me.AutoinvoiceTabPage.Location = New System.Drawing.Point(4, 22)
        Me.AutoinvoiceTabPage.Name = "TabPage9"
        Me.AutoinvoiceTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.AutoinvoiceTabPage.Size = New System.Drawing.Size(835, 521)
        Me.AutoinvoiceTabPage.TabIndex = 8
        Me.AutoinvoiceTabPage.Text = "RENVEREL Autofactura"
        Me.AutoinvoiceTabPage.UseVisualStyleBackColor = True
        '
        'AutoinvoiceProcessRequestsButton
        '
        Me.AutoinvoiceProcessRequestsButton.Location = New System.Drawing.Point(25, 208)
        Me.AutoinvoiceProcessRequestsButton.Name = "BtnAutofacturaProcesarSolicitudes"
        Me.AutoinvoiceProcessRequestsButton.Size = New System.Drawing.Size(786, 30)
        Me.AutoinvoiceProcessRequestsButton.TabIndex = 15
        Me.AutoinvoiceProcessRequestsButton.Text = "Procesar Solicitudes de Facturas Substitutivas"
        Me.AutoinvoiceProcessRequestsButton.UseVisualStyleBackColor = True
        '
        'InvoiceNumberNumericUpDown
        '
        Me.InvoiceNumberNumericUpDown.Location = New System.Drawing.Point(329, 94)
        Me.InvoiceNumberNumericUpDown.Maximum = New Decimal(New Integer() {1874919423, 2328306, 0, 0})
        Me.InvoiceNumberNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.InvoiceNumberNumericUpDown.Name = "NumericUpDownNumeroFactura"
        Me.InvoiceNumberNumericUpDown.Size = New System.Drawing.Size(256, 20)
        Me.InvoiceNumberNumericUpDown.TabIndex = 14
        Me.InvoiceNumberNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'AutoinvoicePublishConfigButton
        '
        Me.AutoinvoicePublishConfigButton.Location = New System.Drawing.Point(25, 33)
        Me.AutoinvoicePublishConfigButton.Name = "BtnAutofacturaPublicarConfig"
        Me.AutoinvoicePublishConfigButton.Size = New System.Drawing.Size(786, 30)
        Me.AutoinvoicePublishConfigButton.TabIndex = 11
        Me.AutoinvoicePublishConfigButton.Text = "Publicar configuración"
        Me.AutoinvoicePublishConfigButton.UseVisualStyleBackColor = True
        '
        'AutoinvoiceSeriesLabel
        '
        Me.AutoinvoiceSeriesLabel.AutoSize = True
        Me.AutoinvoiceSeriesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoinvoiceSeriesLabel.Location = New System.Drawing.Point(22, 79)
        Me.AutoinvoiceSeriesLabel.Name = "Label11"
        Me.AutoinvoiceSeriesLabel.Size = New System.Drawing.Size(36, 13)
        Me.AutoinvoiceSeriesLabel.TabIndex = 8
        Me.AutoinvoiceSeriesLabel.Text = "Serie"
        '
        'AutoinvoiceSeriesTextBox
        '
        Me.AutoinvoiceSeriesTextBox.Location = New System.Drawing.Point(25, 95)
        Me.AutoinvoiceSeriesTextBox.Name = "TextBoxSerieAutofactura"
        Me.AutoinvoiceSeriesTextBox.Size = New System.Drawing.Size(298, 20)
        Me.AutoinvoiceSeriesTextBox.TabIndex = 7
        Me.AutoinvoiceSeriesTextBox.Text = "00001TB"
        '
        'AutoinvoiceNumberLabel
        '
        Me.AutoinvoiceNumberLabel.AutoSize = True
        Me.AutoinvoiceNumberLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoinvoiceNumberLabel.Location = New System.Drawing.Point(326, 79)
        Me.AutoinvoiceNumberLabel.Name = "Label10"
        Me.AutoinvoiceNumberLabel.Size = New System.Drawing.Size(97, 13)
        Me.AutoinvoiceNumberLabel.TabIndex = 6
        Me.AutoinvoiceNumberLabel.Text = "Número Factura"
        '
        'AutoinvoiceUrlTextBox
        '
        Me.AutoinvoiceUrlTextBox.Location = New System.Drawing.Point(25, 127)
        Me.AutoinvoiceUrlTextBox.Name = "TextBoxUrlWebGeneradaAutofactura"
        Me.AutoinvoiceUrlTextBox.Size = New System.Drawing.Size(786, 20)
        Me.AutoinvoiceUrlTextBox.TabIndex = 4
        '
        'AutoinvoiceGenerateQrUrlButton
        '
        Me.AutoinvoiceGenerateQrUrlButton.Location = New System.Drawing.Point(591, 87)
        Me.AutoinvoiceGenerateQrUrlButton.Name = "BtnAutofacturaGenerarUrlQr"
        Me.AutoinvoiceGenerateQrUrlButton.Size = New System.Drawing.Size(220, 34)
        Me.AutoinvoiceGenerateQrUrlButton.TabIndex = 0
        Me.AutoinvoiceGenerateQrUrlButton.Text = "Generar url para QR"
        Me.AutoinvoiceGenerateQrUrlButton.UseVisualStyleBackColor = True
        '
        'ExcelFileDialog
        '
        Me.ExcelFileDialog.FileName = "OpenFileDialog1"
        '
        'MarqueeTextsAdapter
        '
        Me.MarqueeTextsAdapter.ClearBeforeFill = True
        '
        'SolDataSet
        '
        Me.SolDataSet.DataSetName = "DsSol"
        Me.SolDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetFastFoodDefinitionButton
        '
        Me.GetFastFoodDefinitionButton.Location = New System.Drawing.Point(135, 6)
        Me.GetFastFoodDefinitionButton.Name = "ButtonGetFastFoodDefinition"
        Me.GetFastFoodDefinitionButton.Size = New System.Drawing.Size(123, 64)
        Me.GetFastFoodDefinitionButton.TabIndex = 4
        Me.GetFastFoodDefinitionButton.Text = "Obtener definición Fast Food"
        Me.GetFastFoodDefinitionButton.UseVisualStyleBackColor = True
        '
        'ZalleroTestForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(853, 557)
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "FormPruebas_Zallero"
        Me.Text = "FormPruebas_Zallero"
        Me.MainTabControl.ResumeLayout(False)
        Me.SyleNexTabPage.ResumeLayout(False)
        Me.SyleNexTabPage.PerformLayout()
        Me.WebLinkRestApiTabPage.ResumeLayout(False)
        Me.OthersTabPage.ResumeLayout(False)
        Me.OthersTabPage.PerformLayout()
        Me.BackofficeWebTabPage.ResumeLayout(False)
        Me.ScreenCaptureTabPage.ResumeLayout(False)
        Me.ScreenCaptureTabPage.PerformLayout()
        CType(Me.ScreenCaptureHeightNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScreenCaptureWidthNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScreenPreviewPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PaymentGatewaysTabPage.ResumeLayout(False)
        Me.EcopaynetGroupBox.ResumeLayout(False)
        Me.EcopaynetGroupBox.PerformLayout()
        Me.WebhooksTabPage.ResumeLayout(False)
        Me.LicensesTabPage.ResumeLayout(False)
        Me.LicensesTabPage.PerformLayout()
        Me.AutoinvoiceTabPage.ResumeLayout(False)
        Me.AutoinvoiceTabPage.PerformLayout()
        CType(Me.InvoiceNumberNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SolDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PublishTestDataButton As Button
    Friend WithEvents ReadPublishedDataButton As Button
    Friend WithEvents GenerateShipmentDataButton As Button
    Friend WithEvents ExportSalesWeblinkButton As Button
    Friend WithEvents MainTabControl As TabControl
    Friend WithEvents SyleNexTabPage As TabPage
    Friend WithEvents WebLinkRestApiTabPage As TabPage
    Friend WithEvents OthersTabPage As TabPage
    Friend WithEvents PayTeffWebButton As Button
    Friend WithEvents PublishMenuCheckBox As CheckBox
    Friend WithEvents PublishConnectionDataCheckBox As CheckBox
    Friend WithEvents CallWaiterButton As Button
    Friend WithEvents TestFinishTransactionButton As Button
    Friend WithEvents StartTransactionButton As Button
    Friend WithEvents TransactionIdLabel As Label
    Friend WithEvents TransactionIdTextBox As TextBox
    Friend WithEvents JwtObtainedLabel As Label
    Friend WithEvents JwtTokenTextBox As TextBox
    Friend WithEvents GetJwtButton As Button
    Friend WithEvents ServiceOpeningLabel As Label
    Friend WithEvents OpenServiceButton As Button
    Friend WithEvents CloseServiceUntilButton As Button
    Friend WithEvents ReadServiceCloseTimeButton As Button
    Friend WithEvents ServiceCloseDateTextBox As TextBox
    Friend WithEvents ServiceCloseTimePicker As DateTimePicker
    Friend WithEvents ServiceCloseDatePicker As DateTimePicker
    Friend WithEvents CloseServiceButton As Button
    Friend WithEvents CloseService30MinButton As Button
    Friend WithEvents CloseService120MinButton As Button
    Friend WithEvents CloseService60MinButton As Button
    Friend WithEvents ServiceUrlLabel As Label
    Friend WithEvents AppUrlTextBox As TextBox
    Friend WithEvents GetUrlButton As Button
    Friend WithEvents GetTransactionStatusButton As Button
    Friend WithEvents RedsysRedirectButton As Button
    Friend WithEvents GenerateRandomLocalNumberButton As Button
    Friend WithEvents BackofficeWebTabPage As TabPage
    Friend WithEvents GetSyncTemplatesButton As Button
    Friend WithEvents GetOngoingPublicationsButton As Button
    Friend WithEvents ExcelBytesButton As Button
    Friend WithEvents ExcelFileDialog As OpenFileDialog
    Friend WithEvents ScreenCaptureTabPage As TabPage
    Friend WithEvents CaptureScreenButton As Button
    Friend WithEvents ScreenPreviewPictureBox As PictureBox
    Friend WithEvents ImageQualityLabel As Label
    Friend WithEvents ScreenCaptureHeightNumericUpDown As NumericUpDown
    Friend WithEvents ScreenCaptureWidthNumericUpDown As NumericUpDown
    Friend WithEvents TargetHeightLabel As Label
    Friend WithEvents TargetWidthLabel As Label
    Friend WithEvents ScreenCaptureQualityComboBox As ComboBox
    Friend WithEvents ReportProfilesConfigButton As Button
    Friend WithEvents NewReportsScreenButton As Button
    Friend WithEvents EwsGetDataButton As Button
    Friend WithEvents PaymentGatewaysTabPage As TabPage
    Friend WithEvents EcopaynetGroupBox As GroupBox
    Friend WithEvents EcopaynetPayByLinkButton As Button
    Friend WithEvents EcopaynetGetStatusButton As Button
    Friend WithEvents EcopaynetTransactionIdLabel As Label
    Friend WithEvents EcopaynetTransactionIdTextBox As TextBox
    Friend WithEvents EcopaynetTransactionUrlTextBox As TextBox
    Friend WithEvents WebhooksTabPage As TabPage
    Friend WithEvents OpenWebhookConfigButton As Button
    Friend WithEvents ChangeCustomerModeButton As Button
    Friend WithEvents GetGuidButton As Button
    Friend WithEvents GetIntButton As Button
    Friend WithEvents GuidIntLabel As Label
    Friend WithEvents GuidToIntTextBox As TextBox
    Friend WithEvents LicensesTabPage As TabPage
    Friend WithEvents LicenseHttpRequestButton As Button
    Friend WithEvents LicenseResultLabel As Label
    Friend WithEvents LicenseProxyResponseTextBox As TextBox
    Friend WithEvents LicenseHttpsRequestButton As Button
    Friend WithEvents MarqueeTextsAdapter As CapaDatos.DsSegundaPantallaTableAdapters.SegundaPantallaMarquesinaTextosTableAdapter
    Friend WithEvents PostalCodesFormButton As Button
    Friend WithEvents AutoinvoiceTabPage As TabPage
    Friend WithEvents AutoinvoiceGenerateQrUrlButton As Button
    Friend WithEvents SolDataSet As Handys.DsSol
    Friend WithEvents AutoinvoiceUrlTextBox As TextBox
    Friend WithEvents AutoinvoiceSeriesLabel As Label
    Friend WithEvents AutoinvoiceSeriesTextBox As TextBox
    Friend WithEvents AutoinvoiceNumberLabel As Label
    Friend WithEvents AutoinvoicePublishConfigButton As Button
    Friend WithEvents InvoiceNumberNumericUpDown As NumericUpDown
    Friend WithEvents AutoinvoiceProcessRequestsButton As Button
    Friend WithEvents GetFastFoodDefinitionButton As Button
End Class
