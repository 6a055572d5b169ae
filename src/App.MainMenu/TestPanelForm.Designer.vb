<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestPanelForm
    Inherits System.Windows.Forms.Form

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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.HelloButton = New System.Windows.Forms.Button()
        Me.HelloLabel = New System.Windows.Forms.Label()
        Me.TestButton = New System.Windows.Forms.Button()
        Me.TestTextBox = New System.Windows.Forms.TextBox()
        Me.PaytefSaleButton = New System.Windows.Forms.Button()
        Me.SubstituteInvoicesButton = New System.Windows.Forms.Button()
        Me.CyteviaButton = New System.Windows.Forms.Button()
        Me.CreateEmployeeButton = New System.Windows.Forms.Button()
        Me.CheckOutButton = New System.Windows.Forms.Button()
        Me.CurrentWorkerButton = New System.Windows.Forms.Button()
        Me.CheckInButton = New System.Windows.Forms.Button()
        Me.TimenetTestButton = New System.Windows.Forms.Button()
        Me.TimenetLabel = New System.Windows.Forms.Label()
        Me.GetCheckTypesButton = New System.Windows.Forms.Button()
        Me.GetEmployeesButton = New System.Windows.Forms.Button()
        Me.GetCheckpointsButton = New System.Windows.Forms.Button()
        Me.WalletButton = New System.Windows.Forms.Button()
        Me.UlyssesButton = New System.Windows.Forms.Button()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.OrdersTab = New System.Windows.Forms.TabPage()
        Me.AdhocKeyGroup = New System.Windows.Forms.GroupBox()
        Me.AdhocRegistryLabel = New System.Windows.Forms.Label()
        Me.AdhocKeyTextBox = New System.Windows.Forms.TextBox()
        Me.AdhocCalculateButton = New System.Windows.Forms.Button()
        Me.AdhocRegistryNumberTextBox = New System.Windows.Forms.TextBox()
        Me.PayOrderKey = New CapaUtil.zLaTecla()
        Me.CreateOrderWeblinkKey = New CapaUtil.zLaTecla()
        Me.CancelOrderKey = New CapaUtil.zLaTecla()
        Me.CreateOrderSinqroKey = New CapaUtil.zLaTecla()
        Me.GetMenuDefinitionKey = New CapaUtil.zLaTecla()
        Me.WsGetOrderKey = New CapaUtil.zLaTecla()
        Me.XwsGetOrderKey = New CapaUtil.zLaTecla()
        Me.OrangeButton = New CapaRecursos.BotonNaranja()
        Me.TimenetTab = New System.Windows.Forms.TabPage()
        Me.NewKeysTab = New System.Windows.Forms.TabPage()
        Me.NewCalculator = New CapaUtil.zCalculadora()
        Me.OldKeysButton = New System.Windows.Forms.Button()
        Me.NewKeysButton = New System.Windows.Forms.Button()
        Me.TextColorLabel = New System.Windows.Forms.Label()
        Me.FilterColorLabel = New System.Windows.Forms.Label()
        Me.BorderSizeLabel = New System.Windows.Forms.Label()
        Me.GradientAngleLabel = New System.Windows.Forms.Label()
        Me.InteriorColorLabel = New System.Windows.Forms.Label()
        Me.BorderColorLabel = New System.Windows.Forms.Label()
        Me.RadiusLabel = New System.Windows.Forms.Label()
        Me.VisualStyleLabel = New System.Windows.Forms.Label()
        Me.TextColorEditor = New CapaUtil.TellaNoEditorColor()
        Me.CurvedEffectCheck = New CapaUtil.TellaNoEditorCheck()
        Me.FilterColorEditor = New CapaUtil.TellaNoEditorColor()
        Me.BorderSizeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.GradientAngleEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InteriorColorEditor = New CapaUtil.TellaNoEditorColor()
        Me.BorderColorEditor = New CapaUtil.TellaNoEditorColor()
        Me.RadiusEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.VisualStyleOption = New CapaUtil.TellaNoEditorOption()
        Me.NewKeypad = New CapaUtil.zBotoneraTPV()
        Me.NewStyleKey = New CapaUtil.zLaTecla()
        Me.OldStyleKey = New CapaUtil.zLaTecla()
        Me.PreviewTab = New System.Windows.Forms.TabPage()
        Me.ClearPreviewButton = New System.Windows.Forms.Button()
        Me.PreviewTextBox = New System.Windows.Forms.TextBox()
        Me.PreviewPanel9 = New System.Windows.Forms.Panel()
        Me.PreviewKey9 = New CapaUtil.zLaTecla()
        Me.PreviewPanel8 = New System.Windows.Forms.Panel()
        Me.PreviewKey8 = New CapaUtil.zLaTecla()
        Me.PreviewPanel7 = New System.Windows.Forms.Panel()
        Me.PreviewKey7 = New CapaUtil.zLaTecla()
        Me.PreviewPanel6 = New System.Windows.Forms.Panel()
        Me.PreviewKey6 = New CapaUtil.zLaTecla()
        Me.PreviewPanel5 = New System.Windows.Forms.Panel()
        Me.PreviewKey5 = New CapaUtil.zLaTecla()
        Me.PreviewPanel4 = New System.Windows.Forms.Panel()
        Me.PreviewKey4 = New CapaUtil.zLaTecla()
        Me.PreviewPanel3 = New System.Windows.Forms.Panel()
        Me.PreviewKey3 = New CapaUtil.zLaTecla()
        Me.PreviewPanel2 = New System.Windows.Forms.Panel()
        Me.PreviewKey2 = New CapaUtil.zLaTecla()
        Me.PreviewPanel1 = New System.Windows.Forms.Panel()
        Me.PreviewKey1 = New CapaUtil.zLaTecla()
        Me.LabelsButton = New System.Windows.Forms.Button()
        Me.MainTabs.SuspendLayout()
        Me.OrdersTab.SuspendLayout()
        Me.AdhocKeyGroup.SuspendLayout()
        Me.TimenetTab.SuspendLayout()
        Me.NewKeysTab.SuspendLayout()
        CType(Me.TextColorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilterColorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BorderSizeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientAngleEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InteriorColorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BorderColorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadiusEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VisualStyleOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PreviewTab.SuspendLayout()
        Me.PreviewPanel9.SuspendLayout()
        Me.PreviewPanel8.SuspendLayout()
        Me.PreviewPanel7.SuspendLayout()
        Me.PreviewPanel6.SuspendLayout()
        Me.PreviewPanel5.SuspendLayout()
        Me.PreviewPanel4.SuspendLayout()
        Me.PreviewPanel3.SuspendLayout()
        Me.PreviewPanel2.SuspendLayout()
        Me.PreviewPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.HelloButton.Location = New System.Drawing.Point(118, 85)
        Me.HelloButton.Name = "Button1"
        Me.HelloButton.Size = New System.Drawing.Size(109, 31)
        Me.HelloButton.TabIndex = 1
        Me.HelloButton.Text = "OLA K ASE"
        Me.HelloButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.HelloLabel.Location = New System.Drawing.Point(22, 151)
        Me.HelloLabel.Name = "Label1"
        Me.HelloLabel.Size = New System.Drawing.Size(294, 23)
        Me.HelloLabel.TabIndex = 11
        Me.HelloLabel.Text = "label o k ase"
        Me.HelloLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelloLabel.Visible = False
        '
        'Button2
        '
        Me.TestButton.Location = New System.Drawing.Point(118, 117)
        Me.TestButton.Name = "Button2"
        Me.TestButton.Size = New System.Drawing.Size(109, 31)
        Me.TestButton.TabIndex = 15
        Me.TestButton.Text = "PRUEBA O K ASE"
        Me.TestButton.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TestTextBox.Location = New System.Drawing.Point(122, 59)
        Me.TestTextBox.Name = "TextBox1"
        Me.TestTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TestTextBox.TabIndex = 16
        '
        'Button3
        '
        Me.PaytefSaleButton.Enabled = False
        Me.PaytefSaleButton.Location = New System.Drawing.Point(410, 297)
        Me.PaytefSaleButton.Name = "Button3"
        Me.PaytefSaleButton.Size = New System.Drawing.Size(119, 31)
        Me.PaytefSaleButton.TabIndex = 20
        Me.PaytefSaleButton.Text = "Venta PAYTEF JSON"
        Me.PaytefSaleButton.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.SubstituteInvoicesButton.Location = New System.Drawing.Point(351, 59)
        Me.SubstituteInvoicesButton.Name = "Button4"
        Me.SubstituteInvoicesButton.Size = New System.Drawing.Size(109, 43)
        Me.SubstituteInvoicesButton.TabIndex = 27
        Me.SubstituteInvoicesButton.Text = "Facturas Sustitutivas"
        Me.SubstituteInvoicesButton.UseVisualStyleBackColor = True
        '
        'btnCytevia
        '
        Me.CyteviaButton.Location = New System.Drawing.Point(351, 117)
        Me.CyteviaButton.Name = "BtnCytevia"
        Me.CyteviaButton.Size = New System.Drawing.Size(109, 31)
        Me.CyteviaButton.TabIndex = 35
        Me.CyteviaButton.Text = "CYTEVIA"
        Me.CyteviaButton.UseVisualStyleBackColor = True
        '
        'btnTimenetPostEmpleado
        '
        Me.CreateEmployeeButton.Location = New System.Drawing.Point(149, 78)
        Me.CreateEmployeeButton.Name = "BtnTimenetPostEmpleado"
        Me.CreateEmployeeButton.Size = New System.Drawing.Size(111, 31)
        Me.CreateEmployeeButton.TabIndex = 29
        Me.CreateEmployeeButton.Text = "Crear Empleado"
        Me.CreateEmployeeButton.UseVisualStyleBackColor = True
        '
        'btnTimenetCheckSalida
        '
        Me.CheckOutButton.Location = New System.Drawing.Point(266, 115)
        Me.CheckOutButton.Name = "BtnTimenetCheckSalida"
        Me.CheckOutButton.Size = New System.Drawing.Size(111, 31)
        Me.CheckOutButton.TabIndex = 28
        Me.CheckOutButton.Text = "Check salida"
        Me.CheckOutButton.UseVisualStyleBackColor = True
        '
        'btnTimenetGetCurrentWorker
        '
        Me.CurrentWorkerButton.Location = New System.Drawing.Point(32, 115)
        Me.CurrentWorkerButton.Name = "BtnTimenetGetCurrentWorker"
        Me.CurrentWorkerButton.Size = New System.Drawing.Size(111, 31)
        Me.CurrentWorkerButton.TabIndex = 27
        Me.CurrentWorkerButton.Text = "Empleado presente"
        Me.CurrentWorkerButton.UseVisualStyleBackColor = True
        '
        'btnTimenetCheckEntrada
        '
        Me.CheckInButton.Location = New System.Drawing.Point(149, 115)
        Me.CheckInButton.Name = "BtnTimenetCheckEntrada"
        Me.CheckInButton.Size = New System.Drawing.Size(111, 31)
        Me.CheckInButton.TabIndex = 26
        Me.CheckInButton.Text = "Check entrada"
        Me.CheckInButton.UseVisualStyleBackColor = True
        '
        'BtnTimenetTest
        '
        Me.TimenetTestButton.Location = New System.Drawing.Point(32, 41)
        Me.TimenetTestButton.Name = "BtnTimenetTest"
        Me.TimenetTestButton.Size = New System.Drawing.Size(111, 31)
        Me.TimenetTestButton.TabIndex = 25
        Me.TimenetTestButton.Text = "Probar conexión"
        Me.TimenetTestButton.UseVisualStyleBackColor = True
        '
        'LabelTimenet
        '
        Me.TimenetLabel.BackColor = System.Drawing.Color.White
        Me.TimenetLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimenetLabel.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimenetLabel.Location = New System.Drawing.Point(32, 171)
        Me.TimenetLabel.Name = "LabelTimenet"
        Me.TimenetLabel.Size = New System.Drawing.Size(345, 153)
        Me.TimenetLabel.TabIndex = 24
        '
        'btnTimenetGetChecktypes
        '
        Me.GetCheckTypesButton.Location = New System.Drawing.Point(266, 41)
        Me.GetCheckTypesButton.Name = "BtnTimenetGetChecktypes"
        Me.GetCheckTypesButton.Size = New System.Drawing.Size(111, 31)
        Me.GetCheckTypesButton.TabIndex = 23
        Me.GetCheckTypesButton.Text = "Get Tipos Marcaje"
        Me.GetCheckTypesButton.UseVisualStyleBackColor = True
        '
        'btnTimenetGetEmpleados
        '
        Me.GetEmployeesButton.Location = New System.Drawing.Point(32, 78)
        Me.GetEmployeesButton.Name = "BtnTimenetGetEmpleados"
        Me.GetEmployeesButton.Size = New System.Drawing.Size(111, 31)
        Me.GetEmployeesButton.TabIndex = 22
        Me.GetEmployeesButton.Text = "Get Empleados"
        Me.GetEmployeesButton.UseVisualStyleBackColor = True
        '
        'btnTimenetGetCheckpoints
        '
        Me.GetCheckpointsButton.Location = New System.Drawing.Point(149, 41)
        Me.GetCheckpointsButton.Name = "BtnTimenetGetCheckpoints"
        Me.GetCheckpointsButton.Size = New System.Drawing.Size(111, 31)
        Me.GetCheckpointsButton.TabIndex = 21
        Me.GetCheckpointsButton.Text = "Get Checkpoints"
        Me.GetCheckpointsButton.UseVisualStyleBackColor = True
        '
        'btnAdhocTest
        '
        Me.WalletButton.Location = New System.Drawing.Point(23, 450)
        Me.WalletButton.Name = "BtnAdhocTest"
        Me.WalletButton.Size = New System.Drawing.Size(109, 31)
        Me.WalletButton.TabIndex = 51
        Me.WalletButton.Text = "Wallet"
        Me.WalletButton.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.UlyssesButton.Location = New System.Drawing.Point(23, 487)
        Me.UlyssesButton.Name = "Button5"
        Me.UlyssesButton.Size = New System.Drawing.Size(109, 31)
        Me.UlyssesButton.TabIndex = 59
        Me.UlyssesButton.Text = "Brimetia"
        Me.UlyssesButton.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.MainTabs.Controls.Add(Me.OrdersTab)
        Me.MainTabs.Controls.Add(Me.TimenetTab)
        Me.MainTabs.Controls.Add(Me.NewKeysTab)
        Me.MainTabs.Controls.Add(Me.PreviewTab)
        Me.MainTabs.Location = New System.Drawing.Point(12, 12)
        Me.MainTabs.Name = "TabControl1"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(901, 604)
        Me.MainTabs.TabIndex = 69
        '
        'TabPage1
        '
        Me.OrdersTab.Controls.Add(Me.LabelsButton)
        Me.OrdersTab.Controls.Add(Me.AdhocKeyGroup)
        Me.OrdersTab.Controls.Add(Me.TestTextBox)
        Me.OrdersTab.Controls.Add(Me.HelloButton)
        Me.OrdersTab.Controls.Add(Me.UlyssesButton)
        Me.OrdersTab.Controls.Add(Me.HelloLabel)
        Me.OrdersTab.Controls.Add(Me.WalletButton)
        Me.OrdersTab.Controls.Add(Me.TestButton)
        Me.OrdersTab.Controls.Add(Me.SubstituteInvoicesButton)
        Me.OrdersTab.Controls.Add(Me.PayOrderKey)
        Me.OrdersTab.Controls.Add(Me.CyteviaButton)
        Me.OrdersTab.Controls.Add(Me.PaytefSaleButton)
        Me.OrdersTab.Controls.Add(Me.CreateOrderWeblinkKey)
        Me.OrdersTab.Controls.Add(Me.CancelOrderKey)
        Me.OrdersTab.Controls.Add(Me.CreateOrderSinqroKey)
        Me.OrdersTab.Controls.Add(Me.GetMenuDefinitionKey)
        Me.OrdersTab.Controls.Add(Me.WsGetOrderKey)
        Me.OrdersTab.Controls.Add(Me.XwsGetOrderKey)
        Me.OrdersTab.Controls.Add(Me.OrangeButton)
        Me.OrdersTab.Location = New System.Drawing.Point(4, 22)
        Me.OrdersTab.Name = "TabPage1"
        Me.OrdersTab.Padding = New System.Windows.Forms.Padding(3)
        Me.OrdersTab.Size = New System.Drawing.Size(893, 578)
        Me.OrdersTab.TabIndex = 0
        Me.OrdersTab.Text = "TabPage1"
        Me.OrdersTab.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.AdhocKeyGroup.Controls.Add(Me.AdhocRegistryLabel)
        Me.AdhocKeyGroup.Controls.Add(Me.AdhocKeyTextBox)
        Me.AdhocKeyGroup.Controls.Add(Me.AdhocCalculateButton)
        Me.AdhocKeyGroup.Controls.Add(Me.AdhocRegistryNumberTextBox)
        Me.AdhocKeyGroup.Location = New System.Drawing.Point(607, 22)
        Me.AdhocKeyGroup.Name = "GroupBox4"
        Me.AdhocKeyGroup.Size = New System.Drawing.Size(221, 152)
        Me.AdhocKeyGroup.TabIndex = 67
        Me.AdhocKeyGroup.TabStop = False
        Me.AdhocKeyGroup.Text = "Clave Adhoc"
        '
        'Label5
        '
        Me.AdhocRegistryLabel.AutoSize = True
        Me.AdhocRegistryLabel.Location = New System.Drawing.Point(27, 40)
        Me.AdhocRegistryLabel.Name = "Label5"
        Me.AdhocRegistryLabel.Size = New System.Drawing.Size(72, 13)
        Me.AdhocRegistryLabel.TabIndex = 26
        Me.AdhocRegistryLabel.Text = "Núm. registro:"
        '
        'TxtAdhocClave
        '
        Me.AdhocKeyTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AdhocKeyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdhocKeyTextBox.Location = New System.Drawing.Point(30, 67)
        Me.AdhocKeyTextBox.Name = "TxtAdhocClave"
        Me.AdhocKeyTextBox.Size = New System.Drawing.Size(170, 26)
        Me.AdhocKeyTextBox.TabIndex = 8
        '
        'BtnAdhocCalcular
        '
        Me.AdhocCalculateButton.BackColor = System.Drawing.Color.Transparent
        Me.AdhocCalculateButton.Location = New System.Drawing.Point(69, 103)
        Me.AdhocCalculateButton.Name = "BtnAdhocCalcular"
        Me.AdhocCalculateButton.Size = New System.Drawing.Size(88, 31)
        Me.AdhocCalculateButton.TabIndex = 7
        Me.AdhocCalculateButton.Text = "CALCULAR"
        Me.AdhocCalculateButton.UseVisualStyleBackColor = False
        '
        'TxtAdhocNumRegistro
        '
        Me.AdhocRegistryNumberTextBox.Location = New System.Drawing.Point(112, 37)
        Me.AdhocRegistryNumberTextBox.Name = "TxtAdhocNumRegistro"
        Me.AdhocRegistryNumberTextBox.Size = New System.Drawing.Size(88, 20)
        Me.AdhocRegistryNumberTextBox.TabIndex = 0
        '
        'ZLaTecla7
        '
        Me.PayOrderKey.BordeExterno = 1
        Me.PayOrderKey.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PayOrderKey.ColorBaseRestyling = System.Drawing.Color.Aquamarine
        Me.PayOrderKey.ColorBorde = System.Drawing.Color.Black
        Me.PayOrderKey.ColorFiltro = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PayOrderKey.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.PayOrderKey.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.PayOrderKey.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.PayOrderKey.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PayOrderKey.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PayOrderKey.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.PayOrderKey.Location = New System.Drawing.Point(281, 297)
        Me.PayOrderKey.Name = "ZLaTecla7"
        Me.PayOrderKey.Size = New System.Drawing.Size(117, 56)
        Me.PayOrderKey.TabIndex = 0
        Me.PayOrderKey.TabStop = False
        Me.PayOrderKey.Text = "PAGAR COMANDA"
        Me.PayOrderKey.Text2 = "MESA 1"
        '
        'ZLaTecla1
        '
        Me.CreateOrderWeblinkKey.BordeExterno = 1
        Me.CreateOrderWeblinkKey.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CreateOrderWeblinkKey.ColorBaseRestyling = System.Drawing.Color.Aquamarine
        Me.CreateOrderWeblinkKey.ColorBorde = System.Drawing.Color.Black
        Me.CreateOrderWeblinkKey.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.CreateOrderWeblinkKey.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.CreateOrderWeblinkKey.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.CreateOrderWeblinkKey.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.CreateOrderWeblinkKey.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.CreateOrderWeblinkKey.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.CreateOrderWeblinkKey.Location = New System.Drawing.Point(23, 235)
        Me.CreateOrderWeblinkKey.Name = "ZLaTecla1"
        Me.CreateOrderWeblinkKey.Size = New System.Drawing.Size(117, 56)
        Me.CreateOrderWeblinkKey.TabIndex = 0
        Me.CreateOrderWeblinkKey.TabStop = False
        Me.CreateOrderWeblinkKey.Text = "CREAR COMANDA"
        Me.CreateOrderWeblinkKey.Text2 = "WEBLINK"
        '
        'ZLaTecla6
        '
        Me.CancelOrderKey.BordeExterno = 1
        Me.CancelOrderKey.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CancelOrderKey.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.CancelOrderKey.ColorBorde = System.Drawing.Color.Black
        Me.CancelOrderKey.ColorFiltro = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CancelOrderKey.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.CancelOrderKey.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.CancelOrderKey.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.CancelOrderKey.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.CancelOrderKey.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.CancelOrderKey.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.CancelOrderKey.Location = New System.Drawing.Point(152, 297)
        Me.CancelOrderKey.Name = "ZLaTecla6"
        Me.CancelOrderKey.Size = New System.Drawing.Size(117, 56)
        Me.CancelOrderKey.TabIndex = 0
        Me.CancelOrderKey.TabStop = False
        Me.CancelOrderKey.Text = "CancelOrder"
        '
        'ZLaTecla2
        '
        Me.CreateOrderSinqroKey.BordeExterno = 1
        Me.CreateOrderSinqroKey.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CreateOrderSinqroKey.ColorBaseRestyling = System.Drawing.Color.Aquamarine
        Me.CreateOrderSinqroKey.ColorBorde = System.Drawing.Color.Black
        Me.CreateOrderSinqroKey.ColorFiltro = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CreateOrderSinqroKey.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.CreateOrderSinqroKey.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.CreateOrderSinqroKey.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.CreateOrderSinqroKey.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.CreateOrderSinqroKey.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.CreateOrderSinqroKey.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.CreateOrderSinqroKey.Location = New System.Drawing.Point(152, 235)
        Me.CreateOrderSinqroKey.Name = "ZLaTecla2"
        Me.CreateOrderSinqroKey.Size = New System.Drawing.Size(117, 56)
        Me.CreateOrderSinqroKey.TabIndex = 0
        Me.CreateOrderSinqroKey.TabStop = False
        Me.CreateOrderSinqroKey.Text = "CREAR COMANDA"
        Me.CreateOrderSinqroKey.Text2 = "SINQRO"
        '
        'ZLaTecla5
        '
        Me.GetMenuDefinitionKey.BordeExterno = 1
        Me.GetMenuDefinitionKey.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GetMenuDefinitionKey.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GetMenuDefinitionKey.ColorBorde = System.Drawing.Color.Black
        Me.GetMenuDefinitionKey.ColorFiltro = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GetMenuDefinitionKey.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.GetMenuDefinitionKey.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.GetMenuDefinitionKey.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.GetMenuDefinitionKey.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.GetMenuDefinitionKey.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.GetMenuDefinitionKey.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.GetMenuDefinitionKey.Location = New System.Drawing.Point(23, 297)
        Me.GetMenuDefinitionKey.Name = "ZLaTecla5"
        Me.GetMenuDefinitionKey.Size = New System.Drawing.Size(117, 56)
        Me.GetMenuDefinitionKey.TabIndex = 0
        Me.GetMenuDefinitionKey.TabStop = False
        Me.GetMenuDefinitionKey.Text = "GetMenuDefinition"
        '
        'ZLaTecla3
        '
        Me.WsGetOrderKey.BordeExterno = 1
        Me.WsGetOrderKey.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.WsGetOrderKey.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.WsGetOrderKey.ColorBorde = System.Drawing.Color.Black
        Me.WsGetOrderKey.ColorFiltro = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WsGetOrderKey.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.WsGetOrderKey.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.WsGetOrderKey.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.WsGetOrderKey.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.WsGetOrderKey.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.WsGetOrderKey.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.WsGetOrderKey.Location = New System.Drawing.Point(281, 235)
        Me.WsGetOrderKey.Name = "ZLaTecla3"
        Me.WsGetOrderKey.Size = New System.Drawing.Size(117, 56)
        Me.WsGetOrderKey.TabIndex = 0
        Me.WsGetOrderKey.TabStop = False
        Me.WsGetOrderKey.Text = "wsGetOrder"
        '
        'ZLaTecla4
        '
        Me.XwsGetOrderKey.BordeExterno = 1
        Me.XwsGetOrderKey.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.XwsGetOrderKey.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.XwsGetOrderKey.ColorBorde = System.Drawing.Color.Black
        Me.XwsGetOrderKey.ColorFiltro = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XwsGetOrderKey.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.XwsGetOrderKey.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.XwsGetOrderKey.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.XwsGetOrderKey.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.XwsGetOrderKey.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.XwsGetOrderKey.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.XwsGetOrderKey.Location = New System.Drawing.Point(410, 235)
        Me.XwsGetOrderKey.Name = "ZLaTecla4"
        Me.XwsGetOrderKey.Size = New System.Drawing.Size(117, 56)
        Me.XwsGetOrderKey.TabIndex = 0
        Me.XwsGetOrderKey.TabStop = False
        Me.XwsGetOrderKey.Text = "xwsGetOrder"
        '
        'BotonNaranja1
        '
        Me.OrangeButton.BackColor = System.Drawing.Color.Transparent
        Me.OrangeButton.ConHover = True
        Me.OrangeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OrangeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.OrangeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrangeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.OrangeButton.Image = Nothing
        Me.OrangeButton.Location = New System.Drawing.Point(410, 334)
        Me.OrangeButton.Name = "BotonNaranja1"
        Me.OrangeButton.Size = New System.Drawing.Size(117, 45)
        Me.OrangeButton.TabIndex = 7
        Me.OrangeButton.Text = "dgdfg"
        Me.OrangeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TimenetTab.Controls.Add(Me.CreateEmployeeButton)
        Me.TimenetTab.Controls.Add(Me.TimenetTestButton)
        Me.TimenetTab.Controls.Add(Me.CheckOutButton)
        Me.TimenetTab.Controls.Add(Me.GetCheckpointsButton)
        Me.TimenetTab.Controls.Add(Me.CurrentWorkerButton)
        Me.TimenetTab.Controls.Add(Me.GetEmployeesButton)
        Me.TimenetTab.Controls.Add(Me.CheckInButton)
        Me.TimenetTab.Controls.Add(Me.GetCheckTypesButton)
        Me.TimenetTab.Controls.Add(Me.TimenetLabel)
        Me.TimenetTab.Location = New System.Drawing.Point(4, 22)
        Me.TimenetTab.Name = "TabPage2"
        Me.TimenetTab.Padding = New System.Windows.Forms.Padding(3)
        Me.TimenetTab.Size = New System.Drawing.Size(893, 578)
        Me.TimenetTab.TabIndex = 1
        Me.TimenetTab.Text = "Timenet"
        Me.TimenetTab.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.NewKeysTab.Controls.Add(Me.NewCalculator)
        Me.NewKeysTab.Controls.Add(Me.OldKeysButton)
        Me.NewKeysTab.Controls.Add(Me.NewKeysButton)
        Me.NewKeysTab.Controls.Add(Me.TextColorLabel)
        Me.NewKeysTab.Controls.Add(Me.FilterColorLabel)
        Me.NewKeysTab.Controls.Add(Me.BorderSizeLabel)
        Me.NewKeysTab.Controls.Add(Me.GradientAngleLabel)
        Me.NewKeysTab.Controls.Add(Me.InteriorColorLabel)
        Me.NewKeysTab.Controls.Add(Me.BorderColorLabel)
        Me.NewKeysTab.Controls.Add(Me.RadiusLabel)
        Me.NewKeysTab.Controls.Add(Me.VisualStyleLabel)
        Me.NewKeysTab.Controls.Add(Me.TextColorEditor)
        Me.NewKeysTab.Controls.Add(Me.CurvedEffectCheck)
        Me.NewKeysTab.Controls.Add(Me.FilterColorEditor)
        Me.NewKeysTab.Controls.Add(Me.BorderSizeEditor)
        Me.NewKeysTab.Controls.Add(Me.GradientAngleEditor)
        Me.NewKeysTab.Controls.Add(Me.InteriorColorEditor)
        Me.NewKeysTab.Controls.Add(Me.BorderColorEditor)
        Me.NewKeysTab.Controls.Add(Me.RadiusEditor)
        Me.NewKeysTab.Controls.Add(Me.VisualStyleOption)
        Me.NewKeysTab.Controls.Add(Me.NewKeypad)
        Me.NewKeysTab.Controls.Add(Me.NewStyleKey)
        Me.NewKeysTab.Controls.Add(Me.OldStyleKey)
        Me.NewKeysTab.Location = New System.Drawing.Point(4, 22)
        Me.NewKeysTab.Name = "TabPage4"
        Me.NewKeysTab.Padding = New System.Windows.Forms.Padding(3)
        Me.NewKeysTab.Size = New System.Drawing.Size(893, 578)
        Me.NewKeysTab.TabIndex = 3
        Me.NewKeysTab.Text = "zLaTeclaNueva"
        Me.NewKeysTab.UseVisualStyleBackColor = True
        '
        'CalculadoraNueva
        '
        Me.NewCalculator.AnguloGradienteTeclas = 40.0!
        Me.NewCalculator.BackColor = System.Drawing.Color.Black
        Me.NewCalculator.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NewCalculator.BackColorPantalla = System.Drawing.Color.Black
        Me.NewCalculator.BackColorTeclas = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NewCalculator.BordeExternoTeclas = 3
        Me.NewCalculator.BordeInternoTeclas = 2
        Me.NewCalculator.BorderColor = System.Drawing.Color.Black
        Me.NewCalculator.BorderRadius = 0
        Me.NewCalculator.BorderSize = 1
        Me.NewCalculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewCalculator.CerosALaIzquierda = False
        Me.NewCalculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.NewCalculator.ColorTexto = System.Drawing.Color.Empty
        Me.NewCalculator.EnabledTeclas = True
        Me.NewCalculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.NewCalculator.ForeColorPantalla = System.Drawing.Color.White
        Me.NewCalculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.NewCalculator.LabCal = ""
        Me.NewCalculator.Location = New System.Drawing.Point(539, 6)
        Me.NewCalculator.MargenDer = 3
        Me.NewCalculator.MargenInf = 4
        Me.NewCalculator.MargenIzq = 3
        Me.NewCalculator.MargenSup = 3
        Me.NewCalculator.Name = "CalculadoraNueva"
        Me.NewCalculator.PantallaHeight = 25
        Me.NewCalculator.PantallaVisible = True
        Me.NewCalculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.NewCalculator.RadioTeclas = 4
        Me.NewCalculator.SeparacionVerBtn = 0
        Me.NewCalculator.SeparacionVerPant = 5
        Me.NewCalculator.SeperacionHorBtn = 0
        Me.NewCalculator.Size = New System.Drawing.Size(306, 266)
        Me.NewCalculator.TabIndex = 0
        Me.NewCalculator.TabStop = False
        Me.NewCalculator.TamanyoSombraTeclas = 2
        '
        'Button7
        '
        Me.OldKeysButton.Location = New System.Drawing.Point(89, 196)
        Me.OldKeysButton.Name = "Button7"
        Me.OldKeysButton.Size = New System.Drawing.Size(109, 31)
        Me.OldKeysButton.TabIndex = 59
        Me.OldKeysButton.Text = "Teclas viejas"
        Me.OldKeysButton.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.NewKeysButton.Location = New System.Drawing.Point(89, 159)
        Me.NewKeysButton.Name = "Button6"
        Me.NewKeysButton.Size = New System.Drawing.Size(109, 31)
        Me.NewKeysButton.TabIndex = 58
        Me.NewKeysButton.Text = "Teclas nuevas"
        Me.NewKeysButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.TextColorLabel.AutoSize = True
        Me.TextColorLabel.Location = New System.Drawing.Point(42, 397)
        Me.TextColorLabel.Name = "Label3"
        Me.TextColorLabel.Size = New System.Drawing.Size(57, 13)
        Me.TextColorLabel.TabIndex = 53
        Me.TextColorLabel.Text = "Color texto"
        '
        'Label2
        '
        Me.FilterColorLabel.AutoSize = True
        Me.FilterColorLabel.Location = New System.Drawing.Point(42, 515)
        Me.FilterColorLabel.Name = "Label2"
        Me.FilterColorLabel.Size = New System.Drawing.Size(53, 13)
        Me.FilterColorLabel.TabIndex = 44
        Me.FilterColorLabel.Text = "Color filtro"
        '
        'Label17
        '
        Me.BorderSizeLabel.AutoSize = True
        Me.BorderSizeLabel.Location = New System.Drawing.Point(42, 362)
        Me.BorderSizeLabel.Name = "Label17"
        Me.BorderSizeLabel.Size = New System.Drawing.Size(76, 13)
        Me.BorderSizeLabel.TabIndex = 39
        Me.BorderSizeLabel.Text = "Tamaño borde"
        '
        'Label16
        '
        Me.GradientAngleLabel.AutoSize = True
        Me.GradientAngleLabel.Location = New System.Drawing.Point(42, 478)
        Me.GradientAngleLabel.Name = "Label16"
        Me.GradientAngleLabel.Size = New System.Drawing.Size(64, 13)
        Me.GradientAngleLabel.TabIndex = 37
        Me.GradientAngleLabel.Text = "Ángulo grad"
        '
        'Label13
        '
        Me.InteriorColorLabel.AutoSize = True
        Me.InteriorColorLabel.Location = New System.Drawing.Point(42, 424)
        Me.InteriorColorLabel.Name = "Label13"
        Me.InteriorColorLabel.Size = New System.Drawing.Size(65, 13)
        Me.InteriorColorLabel.TabIndex = 33
        Me.InteriorColorLabel.Text = "Color interior"
        '
        'Label12
        '
        Me.BorderColorLabel.AutoSize = True
        Me.BorderColorLabel.Location = New System.Drawing.Point(42, 335)
        Me.BorderColorLabel.Name = "Label12"
        Me.BorderColorLabel.Size = New System.Drawing.Size(61, 13)
        Me.BorderColorLabel.TabIndex = 31
        Me.BorderColorLabel.Text = "Color borde"
        '
        'Label10
        '
        Me.RadiusLabel.AutoSize = True
        Me.RadiusLabel.Location = New System.Drawing.Point(42, 301)
        Me.RadiusLabel.Name = "Label10"
        Me.RadiusLabel.Size = New System.Drawing.Size(80, 13)
        Me.RadiusLabel.TabIndex = 29
        Me.RadiusLabel.Text = "Radio esquinas"
        '
        'Label15
        '
        Me.VisualStyleLabel.AutoSize = True
        Me.VisualStyleLabel.Location = New System.Drawing.Point(42, 253)
        Me.VisualStyleLabel.Name = "Label15"
        Me.VisualStyleLabel.Size = New System.Drawing.Size(62, 13)
        Me.VisualStyleLabel.TabIndex = 25
        Me.VisualStyleLabel.Text = "Estilo visual"
        '
        'teclaColorTexto
        '
        Me.TextColorEditor.AllowTransparent = False
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.TextColorEditor.Appearance = Appearance1
        Me.TextColorEditor.Location = New System.Drawing.Point(135, 393)
        Me.TextColorEditor.Name = "TeclaColorTexto"
        Me.TextColorEditor.Size = New System.Drawing.Size(144, 21)
        Me.TextColorEditor.TabIndex = 54
        Me.TextColorEditor.Text = "Control"
        '
        'teclaEfectoCurvado
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CurvedEffectCheck.Appearance = Appearance2
        Me.CurvedEffectCheck.BackColor = System.Drawing.Color.Transparent
        Me.CurvedEffectCheck.BitAsociado = 0
        Me.CurvedEffectCheck.BloquearEdicion = False
        Me.CurvedEffectCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CurvedEffectCheck.Location = New System.Drawing.Point(45, 448)
        Me.CurvedEffectCheck.Name = "TeclaEfectoCurvado"
        Me.CurvedEffectCheck.Size = New System.Drawing.Size(102, 20)
        Me.CurvedEffectCheck.TabIndex = 49
        Me.CurvedEffectCheck.Text = "Efecto Curvado"
        '
        'teclaColorFiltro
        '
        Me.FilterColorEditor.AllowTransparent = False
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.FilterColorEditor.Appearance = Appearance3
        Me.FilterColorEditor.Location = New System.Drawing.Point(135, 511)
        Me.FilterColorEditor.Name = "TeclaColorFiltro"
        Me.FilterColorEditor.Size = New System.Drawing.Size(144, 21)
        Me.FilterColorEditor.TabIndex = 45
        Me.FilterColorEditor.Text = "Control"
        '
        'teclaTamanyoBorde
        '
        Me.BorderSizeEditor.Location = New System.Drawing.Point(135, 358)
        Me.BorderSizeEditor.Name = "TeclaTamanyoBorde"
        Me.BorderSizeEditor.Size = New System.Drawing.Size(63, 21)
        Me.BorderSizeEditor.TabIndex = 40
        Me.BorderSizeEditor.Value = Nothing
        '
        'TeclaAnguloGrad
        '
        Me.GradientAngleEditor.Location = New System.Drawing.Point(135, 474)
        Me.GradientAngleEditor.Name = "TeclaAnguloGrad"
        Me.GradientAngleEditor.Size = New System.Drawing.Size(63, 21)
        Me.GradientAngleEditor.TabIndex = 38
        Me.GradientAngleEditor.Value = Nothing
        '
        'teclaColorInterior
        '
        Me.InteriorColorEditor.AllowTransparent = False
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.InteriorColorEditor.Appearance = Appearance4
        Me.InteriorColorEditor.Location = New System.Drawing.Point(135, 420)
        Me.InteriorColorEditor.Name = "TeclaColorInterior"
        Me.InteriorColorEditor.Size = New System.Drawing.Size(144, 21)
        Me.InteriorColorEditor.TabIndex = 34
        Me.InteriorColorEditor.Text = "Control"
        '
        'teclaColorBorde
        '
        Me.BorderColorEditor.AllowTransparent = False
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.BorderColorEditor.Appearance = Appearance5
        Me.BorderColorEditor.Location = New System.Drawing.Point(135, 331)
        Me.BorderColorEditor.Name = "TeclaColorBorde"
        Me.BorderColorEditor.Size = New System.Drawing.Size(144, 21)
        Me.BorderColorEditor.TabIndex = 32
        Me.BorderColorEditor.Text = "Control"
        '
        'TeclaRadio
        '
        Me.RadiusEditor.Location = New System.Drawing.Point(135, 297)
        Me.RadiusEditor.Name = "TeclaRadio"
        Me.RadiusEditor.Size = New System.Drawing.Size(63, 21)
        Me.RadiusEditor.TabIndex = 30
        Me.RadiusEditor.Value = Nothing
        '
        'TeclaEstiloVisual
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.VisualStyleOption.Appearance = Appearance6
        Me.VisualStyleOption.BackColor = System.Drawing.Color.Transparent
        Me.VisualStyleOption.BloquearEdicion = False
        Me.VisualStyleOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.VisualStyleOption.CheckedIndex = 1
        Me.VisualStyleOption.ItemAppearance = Appearance7
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Clásico (3D)"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Nuevo (ver. 39)"
        Me.VisualStyleOption.Items.Add(ValueListItem1)
        Me.VisualStyleOption.Items.Add(ValueListItem2)
        Me.VisualStyleOption.Location = New System.Drawing.Point(135, 253)
        Me.VisualStyleOption.Name = "TeclaEstiloVisual"
        Me.VisualStyleOption.Size = New System.Drawing.Size(98, 29)
        Me.VisualStyleOption.TabIndex = 26
        Me.VisualStyleOption.Text = "Nuevo (ver. 39)"
        '
        'BotoneraNueva
        '
        Me.NewKeypad.AnguloGradienteTeclas = 40.0!
        Me.NewKeypad.AutoTextSizeTeclas = False
        Me.NewKeypad.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NewKeypad.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NewKeypad.BackColorTeclas = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NewKeypad.BordeExternoTeclas = 1
        Me.NewKeypad.BordeInternoTeclas = 1
        Me.NewKeypad.BorderColor = System.Drawing.Color.Black
        Me.NewKeypad.BorderRadius = 0
        Me.NewKeypad.BorderSize = 1
        Me.NewKeypad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NewKeypad.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.NewKeypad.ColorTexto = System.Drawing.Color.Empty
        Me.NewKeypad.Columnas = 3
        Me.NewKeypad.ConLogoChicote = False
        Me.NewKeypad.EnabledTeclasTodas = True
        Me.NewKeypad.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.NewKeypad.EstiloVisualTeclas = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.NewKeypad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NewKeypad.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.NewKeypad.Location = New System.Drawing.Point(307, 5)
        Me.NewKeypad.MargenHor = 5
        Me.NewKeypad.MargenVer = 8
        Me.NewKeypad.Margin = New System.Windows.Forms.Padding(2)
        Me.NewKeypad.ModoEdicion = False
        Me.NewKeypad.Name = "BotoneraNueva"
        Me.NewKeypad.Pagina = 0
        Me.NewKeypad.Paginas = 1
        Me.NewKeypad.RadioTeclas = 10
        Me.NewKeypad.RellenarVaciosConTeclas = True
        Me.NewKeypad.RutaLogo = ""
        Me.NewKeypad.Size = New System.Drawing.Size(203, 722)
        Me.NewKeypad.TabIndex = 0
        Me.NewKeypad.TabStop = False
        Me.NewKeypad.TamanyoSombraTeclas = 0
        Me.NewKeypad.TeclaHeight = 64
        Me.NewKeypad.TeclaWidth = 64
        Me.NewKeypad.Text = "ZBotoneraTPV1"
        Me.NewKeypad.TextoCadenaLimiteTeclas = "....."
        '
        'LaTeclaNueva
        '
        Me.NewStyleKey.AnguloGradiente = 90.0!
        Me.NewStyleKey.BackColor = System.Drawing.Color.White
        Me.NewStyleKey.BordeExterno = 1
        Me.NewStyleKey.BordeInterno = 0
        Me.NewStyleKey.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NewStyleKey.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NewStyleKey.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NewStyleKey.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.NewStyleKey.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.NewStyleKey.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.NewStyleKey.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.NewStyleKey.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.NewStyleKey.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.NewStyleKey.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.NewStyleKey.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewStyleKey.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.NewStyleKey.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.NewStyleKey.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.NewStyleKey.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.NewStyleKey.Location = New System.Drawing.Point(144, 70)
        Me.NewStyleKey.Name = "LaTeclaNueva"
        Me.NewStyleKey.Radio = 4
        Me.NewStyleKey.Size = New System.Drawing.Size(63, 63)
        Me.NewStyleKey.TabIndex = 0
        Me.NewStyleKey.TabStop = False
        Me.NewStyleKey.TamanyoSombra = 0
        Me.NewStyleKey.Text = "La Tecla"
        Me.NewStyleKey.Text2 = "Nueva"
        '
        'ZLaTecla8
        '
        Me.OldStyleKey.BordeExterno = 1
        Me.OldStyleKey.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OldStyleKey.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.OldStyleKey.ColorBorde = System.Drawing.Color.Black
        Me.OldStyleKey.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OldStyleKey.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OldStyleKey.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OldStyleKey.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.OldStyleKey.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OldStyleKey.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OldStyleKey.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.OldStyleKey.Location = New System.Drawing.Point(57, 70)
        Me.OldStyleKey.Name = "ZLaTecla8"
        Me.OldStyleKey.Size = New System.Drawing.Size(63, 63)
        Me.OldStyleKey.TabIndex = 0
        Me.OldStyleKey.TabStop = False
        Me.OldStyleKey.Text = "La Tecla"
        Me.OldStyleKey.Text2 = "Vieja"
        '
        'TabPage3
        '
        Me.PreviewTab.Controls.Add(Me.ClearPreviewButton)
        Me.PreviewTab.Controls.Add(Me.PreviewTextBox)
        Me.PreviewTab.Controls.Add(Me.PreviewPanel9)
        Me.PreviewTab.Controls.Add(Me.PreviewPanel8)
        Me.PreviewTab.Controls.Add(Me.PreviewPanel7)
        Me.PreviewTab.Controls.Add(Me.PreviewPanel6)
        Me.PreviewTab.Controls.Add(Me.PreviewPanel5)
        Me.PreviewTab.Controls.Add(Me.PreviewPanel4)
        Me.PreviewTab.Controls.Add(Me.PreviewPanel3)
        Me.PreviewTab.Controls.Add(Me.PreviewPanel2)
        Me.PreviewTab.Controls.Add(Me.PreviewPanel1)
        Me.PreviewTab.Location = New System.Drawing.Point(4, 22)
        Me.PreviewTab.Name = "TabPage3"
        Me.PreviewTab.Padding = New System.Windows.Forms.Padding(3)
        Me.PreviewTab.Size = New System.Drawing.Size(893, 578)
        Me.PreviewTab.TabIndex = 4
        Me.PreviewTab.Text = "TabPage3"
        Me.PreviewTab.UseVisualStyleBackColor = True
        '
        'BtnBorrarTxtMuestra
        '
        Me.ClearPreviewButton.Location = New System.Drawing.Point(761, 31)
        Me.ClearPreviewButton.Name = "BtnBorrarTxtMuestra"
        Me.ClearPreviewButton.Size = New System.Drawing.Size(109, 31)
        Me.ClearPreviewButton.TabIndex = 78
        Me.ClearPreviewButton.Text = "Borrar"
        Me.ClearPreviewButton.UseVisualStyleBackColor = True
        '
        'TextBoxTeclaMuestra
        '
        Me.PreviewTextBox.Location = New System.Drawing.Point(421, 31)
        Me.PreviewTextBox.Multiline = True
        Me.PreviewTextBox.Name = "TextBoxTeclaMuestra"
        Me.PreviewTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.PreviewTextBox.Size = New System.Drawing.Size(334, 393)
        Me.PreviewTextBox.TabIndex = 77
        '
        'PanelTeclaMuestra9
        '
        Me.PreviewPanel9.BackColor = System.Drawing.Color.DodgerBlue
        Me.PreviewPanel9.Controls.Add(Me.PreviewKey9)
        Me.PreviewPanel9.Location = New System.Drawing.Point(252, 252)
        Me.PreviewPanel9.Name = "PanelTeclaMuestra9"
        Me.PreviewPanel9.Size = New System.Drawing.Size(90, 91)
        Me.PreviewPanel9.TabIndex = 76
        '
        'LaTeclaMuestra9
        '
        Me.PreviewKey9.AnguloGradiente = 90.0!
        Me.PreviewKey9.BackColor = System.Drawing.Color.DodgerBlue
        Me.PreviewKey9.BordeExterno = 0
        Me.PreviewKey9.BordeInterno = 0
        Me.PreviewKey9.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PreviewKey9.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PreviewKey9.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PreviewKey9.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.PreviewKey9.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.PreviewKey9.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.PreviewKey9.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.PreviewKey9.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.PreviewKey9.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.PreviewKey9.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.PreviewKey9.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.PreviewKey9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewKey9.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.PreviewKey9.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey9.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey9.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.PreviewKey9.Location = New System.Drawing.Point(13, 13)
        Me.PreviewKey9.Name = "LaTeclaMuestra9"
        Me.PreviewKey9.Radio = 20
        Me.PreviewKey9.Size = New System.Drawing.Size(63, 63)
        Me.PreviewKey9.TabIndex = 0
        Me.PreviewKey9.TabStop = False
        Me.PreviewKey9.TamanyoSombra = 0
        Me.PreviewKey9.Text = "Aparcar"
        Me.PreviewKey9.Text2 = "Ticket"
        '
        'PanelTeclaMuestra8
        '
        Me.PreviewPanel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PreviewPanel8.Controls.Add(Me.PreviewKey8)
        Me.PreviewPanel8.Location = New System.Drawing.Point(143, 252)
        Me.PreviewPanel8.Name = "PanelTeclaMuestra8"
        Me.PreviewPanel8.Size = New System.Drawing.Size(90, 91)
        Me.PreviewPanel8.TabIndex = 75
        '
        'LaTeclaMuestra8
        '
        Me.PreviewKey8.AnguloGradiente = 90.0!
        Me.PreviewKey8.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PreviewKey8.BordeExterno = 1
        Me.PreviewKey8.BordeInterno = 0
        Me.PreviewKey8.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PreviewKey8.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PreviewKey8.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PreviewKey8.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.PreviewKey8.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.PreviewKey8.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.PreviewKey8.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.PreviewKey8.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.PreviewKey8.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.PreviewKey8.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.PreviewKey8.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.PreviewKey8.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewKey8.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.PreviewKey8.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey8.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey8.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.PreviewKey8.Location = New System.Drawing.Point(13, 13)
        Me.PreviewKey8.Name = "LaTeclaMuestra8"
        Me.PreviewKey8.Radio = 20
        Me.PreviewKey8.Size = New System.Drawing.Size(63, 63)
        Me.PreviewKey8.TabIndex = 0
        Me.PreviewKey8.TabStop = False
        Me.PreviewKey8.TamanyoSombra = 0
        Me.PreviewKey8.Text = "%"
        '
        'PanelTeclaMuestra7
        '
        Me.PreviewPanel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PreviewPanel7.Controls.Add(Me.PreviewKey7)
        Me.PreviewPanel7.Location = New System.Drawing.Point(35, 252)
        Me.PreviewPanel7.Name = "PanelTeclaMuestra7"
        Me.PreviewPanel7.Size = New System.Drawing.Size(90, 91)
        Me.PreviewPanel7.TabIndex = 74
        '
        'LaTeclaMuestra7
        '
        Me.PreviewKey7.AnguloGradiente = 90.0!
        Me.PreviewKey7.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PreviewKey7.BordeExterno = 1
        Me.PreviewKey7.BordeInterno = 0
        Me.PreviewKey7.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PreviewKey7.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PreviewKey7.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PreviewKey7.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.PreviewKey7.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.PreviewKey7.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.PreviewKey7.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.PreviewKey7.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.PreviewKey7.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.PreviewKey7.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.PreviewKey7.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.PreviewKey7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewKey7.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.PreviewKey7.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey7.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey7.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.PreviewKey7.Location = New System.Drawing.Point(13, 13)
        Me.PreviewKey7.Name = "LaTeclaMuestra7"
        Me.PreviewKey7.Radio = 20
        Me.PreviewKey7.Size = New System.Drawing.Size(63, 63)
        Me.PreviewKey7.TabIndex = 0
        Me.PreviewKey7.TabStop = False
        Me.PreviewKey7.TamanyoSombra = 0
        '
        'PanelTeclaMuestra6
        '
        Me.PreviewPanel6.BackColor = System.Drawing.Color.DodgerBlue
        Me.PreviewPanel6.Controls.Add(Me.PreviewKey6)
        Me.PreviewPanel6.Location = New System.Drawing.Point(252, 145)
        Me.PreviewPanel6.Name = "PanelTeclaMuestra6"
        Me.PreviewPanel6.Size = New System.Drawing.Size(90, 91)
        Me.PreviewPanel6.TabIndex = 73
        '
        'LaTeclaMuestra6
        '
        Me.PreviewKey6.AnguloGradiente = 90.0!
        Me.PreviewKey6.BackColor = System.Drawing.Color.DodgerBlue
        Me.PreviewKey6.BordeExterno = 0
        Me.PreviewKey6.BordeInterno = 0
        Me.PreviewKey6.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PreviewKey6.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PreviewKey6.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PreviewKey6.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.PreviewKey6.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.PreviewKey6.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.PreviewKey6.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.PreviewKey6.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.PreviewKey6.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.PreviewKey6.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.PreviewKey6.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.PreviewKey6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewKey6.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.PreviewKey6.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey6.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey6.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.PreviewKey6.Location = New System.Drawing.Point(13, 13)
        Me.PreviewKey6.Name = "LaTeclaMuestra6"
        Me.PreviewKey6.Radio = 20
        Me.PreviewKey6.Size = New System.Drawing.Size(63, 63)
        Me.PreviewKey6.TabIndex = 0
        Me.PreviewKey6.TabStop = False
        Me.PreviewKey6.TamanyoSombra = 0
        '
        'PanelTeclaMuestra5
        '
        Me.PreviewPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PreviewPanel5.Controls.Add(Me.PreviewKey5)
        Me.PreviewPanel5.Location = New System.Drawing.Point(143, 145)
        Me.PreviewPanel5.Name = "PanelTeclaMuestra5"
        Me.PreviewPanel5.Size = New System.Drawing.Size(90, 91)
        Me.PreviewPanel5.TabIndex = 72
        '
        'LaTeclaMuestra5
        '
        Me.PreviewKey5.AnguloGradiente = 90.0!
        Me.PreviewKey5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PreviewKey5.BordeExterno = 1
        Me.PreviewKey5.BordeInterno = 0
        Me.PreviewKey5.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PreviewKey5.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PreviewKey5.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PreviewKey5.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.PreviewKey5.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.PreviewKey5.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.PreviewKey5.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.PreviewKey5.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.PreviewKey5.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.PreviewKey5.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.PreviewKey5.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.PreviewKey5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewKey5.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.PreviewKey5.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey5.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey5.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.PreviewKey5.Location = New System.Drawing.Point(13, 13)
        Me.PreviewKey5.Name = "LaTeclaMuestra5"
        Me.PreviewKey5.Radio = 20
        Me.PreviewKey5.Size = New System.Drawing.Size(63, 63)
        Me.PreviewKey5.TabIndex = 0
        Me.PreviewKey5.TabStop = False
        Me.PreviewKey5.TamanyoSombra = 0
        Me.PreviewKey5.Text = "Aparcar"
        Me.PreviewKey5.Text2 = "Ticket"
        '
        'PanelTeclaMuestra4
        '
        Me.PreviewPanel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PreviewPanel4.Controls.Add(Me.PreviewKey4)
        Me.PreviewPanel4.Location = New System.Drawing.Point(35, 145)
        Me.PreviewPanel4.Name = "PanelTeclaMuestra4"
        Me.PreviewPanel4.Size = New System.Drawing.Size(90, 91)
        Me.PreviewPanel4.TabIndex = 71
        '
        'LaTeclaMuestra4
        '
        Me.PreviewKey4.AnguloGradiente = 90.0!
        Me.PreviewKey4.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PreviewKey4.BordeExterno = 0
        Me.PreviewKey4.BordeInterno = 0
        Me.PreviewKey4.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PreviewKey4.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PreviewKey4.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PreviewKey4.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.PreviewKey4.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.PreviewKey4.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.PreviewKey4.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.PreviewKey4.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.PreviewKey4.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.PreviewKey4.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.PreviewKey4.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.PreviewKey4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewKey4.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.PreviewKey4.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey4.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey4.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.PreviewKey4.Location = New System.Drawing.Point(13, 13)
        Me.PreviewKey4.Name = "LaTeclaMuestra4"
        Me.PreviewKey4.Radio = 20
        Me.PreviewKey4.Size = New System.Drawing.Size(63, 63)
        Me.PreviewKey4.TabIndex = 0
        Me.PreviewKey4.TabStop = False
        Me.PreviewKey4.TamanyoSombra = 0
        Me.PreviewKey4.Text = "%"
        '
        'PanelTeclaMuestra3
        '
        Me.PreviewPanel3.BackColor = System.Drawing.Color.DodgerBlue
        Me.PreviewPanel3.Controls.Add(Me.PreviewKey3)
        Me.PreviewPanel3.Location = New System.Drawing.Point(251, 38)
        Me.PreviewPanel3.Name = "PanelTeclaMuestra3"
        Me.PreviewPanel3.Size = New System.Drawing.Size(90, 91)
        Me.PreviewPanel3.TabIndex = 70
        '
        'LaTeclaMuestra3
        '
        Me.PreviewKey3.AnguloGradiente = 90.0!
        Me.PreviewKey3.BackColor = System.Drawing.Color.DodgerBlue
        Me.PreviewKey3.BordeExterno = 0
        Me.PreviewKey3.BordeInterno = 0
        Me.PreviewKey3.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PreviewKey3.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PreviewKey3.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PreviewKey3.ColorBorde = System.Drawing.Color.Black
        Me.PreviewKey3.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.PreviewKey3.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.PreviewKey3.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.PreviewKey3.ColorTexto = System.Drawing.Color.Black
        Me.PreviewKey3.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.PreviewKey3.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.PreviewKey3.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.PreviewKey3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewKey3.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.PreviewKey3.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey3.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey3.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.PreviewKey3.Location = New System.Drawing.Point(13, 13)
        Me.PreviewKey3.Name = "LaTeclaMuestra3"
        Me.PreviewKey3.Radio = 20
        Me.PreviewKey3.Size = New System.Drawing.Size(63, 63)
        Me.PreviewKey3.TabIndex = 0
        Me.PreviewKey3.TabStop = False
        Me.PreviewKey3.TamanyoSombra = 0
        Me.PreviewKey3.Text = "%"
        '
        'PanelTeclaMuestra2
        '
        Me.PreviewPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PreviewPanel2.Controls.Add(Me.PreviewKey2)
        Me.PreviewPanel2.Location = New System.Drawing.Point(143, 38)
        Me.PreviewPanel2.Name = "PanelTeclaMuestra2"
        Me.PreviewPanel2.Size = New System.Drawing.Size(90, 91)
        Me.PreviewPanel2.TabIndex = 69
        '
        'LaTeclaMuestra2
        '
        Me.PreviewKey2.AnguloGradiente = 90.0!
        Me.PreviewKey2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PreviewKey2.BordeExterno = 0
        Me.PreviewKey2.BordeInterno = 0
        Me.PreviewKey2.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PreviewKey2.ColorBaseRestyling = System.Drawing.Color.White
        Me.PreviewKey2.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PreviewKey2.ColorBorde = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.PreviewKey2.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.PreviewKey2.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.PreviewKey2.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.PreviewKey2.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.PreviewKey2.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.PreviewKey2.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.PreviewKey2.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.PreviewKey2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewKey2.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.PreviewKey2.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey2.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey2.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.PreviewKey2.Location = New System.Drawing.Point(13, 13)
        Me.PreviewKey2.Name = "LaTeclaMuestra2"
        Me.PreviewKey2.Radio = 20
        Me.PreviewKey2.Size = New System.Drawing.Size(63, 63)
        Me.PreviewKey2.TabIndex = 0
        Me.PreviewKey2.TabStop = False
        Me.PreviewKey2.TamanyoSombra = 0
        '
        'PanelTeclaMuestra1
        '
        Me.PreviewPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PreviewPanel1.Controls.Add(Me.PreviewKey1)
        Me.PreviewPanel1.Location = New System.Drawing.Point(35, 38)
        Me.PreviewPanel1.Name = "PanelTeclaMuestra1"
        Me.PreviewPanel1.Size = New System.Drawing.Size(90, 91)
        Me.PreviewPanel1.TabIndex = 67
        '
        'LaTeclaMuestra1
        '
        Me.PreviewKey1.AnguloGradiente = 90.0!
        Me.PreviewKey1.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PreviewKey1.BordeExterno = 0
        Me.PreviewKey1.BordeInterno = 0
        Me.PreviewKey1.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PreviewKey1.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.PreviewKey1.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PreviewKey1.ColorBorde = System.Drawing.Color.White
        Me.PreviewKey1.ColorExtFinal = System.Drawing.Color.Fuchsia
        Me.PreviewKey1.ColorIntFinal = System.Drawing.Color.LightSteelBlue
        Me.PreviewKey1.ColorIntInicial = System.Drawing.Color.LightSkyBlue
        Me.PreviewKey1.ColorTexto = System.Drawing.Color.White
        Me.PreviewKey1.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.PreviewKey1.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.PreviewKey1.EstiloVisualTecla = CapaUtil.zTeclaBase.EstilosVisualesTecla.Clasico
        Me.PreviewKey1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewKey1.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.PreviewKey1.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey1.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.PreviewKey1.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.PreviewKey1.Location = New System.Drawing.Point(13, 13)
        Me.PreviewKey1.Name = "LaTeclaMuestra1"
        Me.PreviewKey1.Radio = 20
        Me.PreviewKey1.Size = New System.Drawing.Size(63, 63)
        Me.PreviewKey1.TabIndex = 0
        Me.PreviewKey1.TabStop = False
        Me.PreviewKey1.TamanyoSombra = 0
        Me.PreviewKey1.Text = "Aparcar"
        Me.PreviewKey1.Text2 = "Ticket"
        '
        'Button8
        '
        Me.LabelsButton.Location = New System.Drawing.Point(607, 246)
        Me.LabelsButton.Name = "Button8"
        Me.LabelsButton.Size = New System.Drawing.Size(109, 31)
        Me.LabelsButton.TabIndex = 75
        Me.LabelsButton.Text = "Etiquetas Renrazo"
        Me.LabelsButton.UseVisualStyleBackColor = True
        '
        'FormPruebas_Alsavia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(921, 628)
        Me.Controls.Add(Me.MainTabs)
        Me.KeyPreview = True
        Me.Name = "FormPruebas_Alsavia"
        Me.Text = "OLA K ASE"
        Me.MainTabs.ResumeLayout(False)
        Me.OrdersTab.ResumeLayout(False)
        Me.OrdersTab.PerformLayout()
        Me.AdhocKeyGroup.ResumeLayout(False)
        Me.AdhocKeyGroup.PerformLayout()
        Me.TimenetTab.ResumeLayout(False)
        Me.NewKeysTab.ResumeLayout(False)
        Me.NewKeysTab.PerformLayout()
        CType(Me.TextColorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilterColorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BorderSizeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientAngleEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InteriorColorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BorderColorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadiusEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VisualStyleOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PreviewTab.ResumeLayout(False)
        Me.PreviewTab.PerformLayout()
        Me.PreviewPanel9.ResumeLayout(False)
        Me.PreviewPanel8.ResumeLayout(False)
        Me.PreviewPanel7.ResumeLayout(False)
        Me.PreviewPanel6.ResumeLayout(False)
        Me.PreviewPanel5.ResumeLayout(False)
        Me.PreviewPanel4.ResumeLayout(False)
        Me.PreviewPanel3.ResumeLayout(False)
        Me.PreviewPanel2.ResumeLayout(False)
        Me.PreviewPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HelloButton As System.Windows.Forms.Button
    Friend WithEvents CreateOrderWeblinkKey As CapaUtil.zLaTecla
    Friend WithEvents CreateOrderSinqroKey As CapaUtil.zLaTecla
    Friend WithEvents WsGetOrderKey As CapaUtil.zLaTecla
    Friend WithEvents OrangeButton As CapaRecursos.BotonNaranja
    Friend WithEvents HelloLabel As System.Windows.Forms.Label
    Friend WithEvents TestButton As System.Windows.Forms.Button
    Friend WithEvents TestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents XwsGetOrderKey As CapaUtil.zLaTecla
    Friend WithEvents GetMenuDefinitionKey As CapaUtil.zLaTecla
    Friend WithEvents CancelOrderKey As CapaUtil.zLaTecla
    Friend WithEvents PaytefSaleButton As System.Windows.Forms.Button
    Friend WithEvents PayOrderKey As CapaUtil.zLaTecla
    Friend WithEvents SubstituteInvoicesButton As System.Windows.Forms.Button
    Friend WithEvents CyteviaButton As System.Windows.Forms.Button
    Friend WithEvents GetCheckpointsButton As System.Windows.Forms.Button
    Friend WithEvents GetEmployeesButton As System.Windows.Forms.Button
    Friend WithEvents GetCheckTypesButton As System.Windows.Forms.Button
    Friend WithEvents TimenetLabel As System.Windows.Forms.Label
    Friend WithEvents TimenetTestButton As System.Windows.Forms.Button
    Friend WithEvents CurrentWorkerButton As System.Windows.Forms.Button
    Friend WithEvents CheckInButton As System.Windows.Forms.Button
    Friend WithEvents CheckOutButton As System.Windows.Forms.Button
    Friend WithEvents CreateEmployeeButton As System.Windows.Forms.Button
    Friend WithEvents WalletButton As System.Windows.Forms.Button
    Friend WithEvents UlyssesButton As System.Windows.Forms.Button
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents OrdersTab As System.Windows.Forms.TabPage
    Friend WithEvents TimenetTab As System.Windows.Forms.TabPage
    Friend WithEvents NewKeysTab As System.Windows.Forms.TabPage
    Friend WithEvents OldStyleKey As CapaUtil.zLaTecla
    Friend WithEvents NewStyleKey As CapaUtil.zLaTecla
    Friend WithEvents NewKeypad As CapaUtil.zBotoneraTPV
    Friend WithEvents BorderSizeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BorderSizeLabel As System.Windows.Forms.Label
    Friend WithEvents GradientAngleEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GradientAngleLabel As System.Windows.Forms.Label
    Friend WithEvents InteriorColorEditor As CapaUtil.TellaNoEditorColor
    Friend WithEvents InteriorColorLabel As System.Windows.Forms.Label
    Friend WithEvents BorderColorEditor As CapaUtil.TellaNoEditorColor
    Friend WithEvents BorderColorLabel As System.Windows.Forms.Label
    Friend WithEvents RadiusEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RadiusLabel As System.Windows.Forms.Label
    Friend WithEvents VisualStyleOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents VisualStyleLabel As System.Windows.Forms.Label
    Friend WithEvents FilterColorEditor As CapaUtil.TellaNoEditorColor
    Friend WithEvents FilterColorLabel As System.Windows.Forms.Label
    Friend WithEvents CurvedEffectCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TextColorEditor As CapaUtil.TellaNoEditorColor
    Friend WithEvents TextColorLabel As System.Windows.Forms.Label
    Friend WithEvents NewKeysButton As System.Windows.Forms.Button
    Friend WithEvents OldKeysButton As System.Windows.Forms.Button
    Friend WithEvents NewCalculator As CapaUtil.zCalculadora
    Friend WithEvents PreviewTab As System.Windows.Forms.TabPage
    Friend WithEvents PreviewPanel9 As System.Windows.Forms.Panel
    Friend WithEvents PreviewKey9 As CapaUtil.zLaTecla
    Friend WithEvents PreviewPanel8 As System.Windows.Forms.Panel
    Friend WithEvents PreviewKey8 As CapaUtil.zLaTecla
    Friend WithEvents PreviewPanel7 As System.Windows.Forms.Panel
    Friend WithEvents PreviewKey7 As CapaUtil.zLaTecla
    Friend WithEvents PreviewPanel6 As System.Windows.Forms.Panel
    Friend WithEvents PreviewKey6 As CapaUtil.zLaTecla
    Friend WithEvents PreviewPanel5 As System.Windows.Forms.Panel
    Friend WithEvents PreviewKey5 As CapaUtil.zLaTecla
    Friend WithEvents PreviewPanel4 As System.Windows.Forms.Panel
    Friend WithEvents PreviewKey4 As CapaUtil.zLaTecla
    Friend WithEvents PreviewPanel3 As System.Windows.Forms.Panel
    Friend WithEvents PreviewKey3 As CapaUtil.zLaTecla
    Friend WithEvents PreviewPanel2 As System.Windows.Forms.Panel
    Friend WithEvents PreviewKey2 As CapaUtil.zLaTecla
    Friend WithEvents PreviewPanel1 As System.Windows.Forms.Panel
    Friend WithEvents PreviewKey1 As CapaUtil.zLaTecla
    Friend WithEvents PreviewTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClearPreviewButton As System.Windows.Forms.Button
    Friend WithEvents AdhocKeyGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AdhocRegistryLabel As System.Windows.Forms.Label
    Friend WithEvents AdhocKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdhocCalculateButton As System.Windows.Forms.Button
    Friend WithEvents AdhocRegistryNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelsButton As System.Windows.Forms.Button

End Class
