<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommunicationsForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.TestSendButton = New System.Windows.Forms.Button()
        Me.TestEchoButton = New System.Windows.Forms.Button()
        Me.CentralAgentTextBox = New System.Windows.Forms.TextBox()
        Me.PrintSettingsDialog = New System.Windows.Forms.PrintDialog()
        Me.GeneralGroupBox = New System.Windows.Forms.GroupBox()
        Me.TestConcurrentLoadButton = New System.Windows.Forms.Button()
        Me.CentralPublicationsGroupBox = New System.Windows.Forms.GroupBox()
        Me.TemplateTextBox = New System.Windows.Forms.TextBox()
        Me.PublishTemplateButton = New System.Windows.Forms.Button()
        Me.DeletePublicationButton = New System.Windows.Forms.Button()
        Me.PublicationsListView = New System.Windows.Forms.ListView()
        Me.ListPublicationsButton = New System.Windows.Forms.Button()
        Me.PublicationDescriptionLabel = New System.Windows.Forms.Label()
        Me.PublicationDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.DateTimeSelector = New System.Windows.Forms.DateTimePicker()
        Me.IsFutureCheckBox = New System.Windows.Forms.CheckBox()
        Me.NormalizeCleanPublicationsButton = New System.Windows.Forms.Button()
        Me.ClientPublicationsGroupBox = New System.Windows.Forms.GroupBox()
        Me.IxverentePublicationButton = New System.Windows.Forms.Button()
        Me.AvailablePublicationsListView = New System.Windows.Forms.ListView()
        Me.IxverenteAllButton = New System.Windows.Forms.Button()
        Me.ListAvailablePublicationsButton = New System.Windows.Forms.Button()
        Me.SyncTerminalButton = New System.Windows.Forms.Button()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.TerminalTextBox = New System.Windows.Forms.TextBox()
        Me.SendTerminalDataButton = New System.Windows.Forms.Button()
        Me.ClientAgentTextBox = New System.Windows.Forms.TextBox()
        Me.CentralSalesGroupBox = New System.Windows.Forms.GroupBox()
        Me.IxverenteAllCompaniesSalesButton = New System.Windows.Forms.Button()
        Me.IxverenteMyCompanySalesButton = New System.Windows.Forms.Button()
        Me.IxverenteSelectedSalesButton = New System.Windows.Forms.Button()
        Me.AvailableShipmentsListView = New System.Windows.Forms.ListView()
        Me.ListAvailableShipmentsButton = New System.Windows.Forms.Button()
        Me.ClientSalesGroupBox = New System.Windows.Forms.GroupBox()
        Me.ShipmentsListView = New System.Windows.Forms.ListView()
        Me.ListShipmentsButton = New System.Windows.Forms.Button()
        Me.AgentAddressGroupBox = New System.Windows.Forms.GroupBox()
        Me.CentralAgentAddressButton = New System.Windows.Forms.Button()
        Me.TerminalGroupBox = New System.Windows.Forms.GroupBox()
        Me.ClientAgentAddressButton = New System.Windows.Forms.Button()
        Me.RemoteCentralAgentTextBox = New System.Windows.Forms.TextBox()
        Me.RemoteCentralAgentLabel = New System.Windows.Forms.Label()
        Me.GeneralSyncButton = New System.Windows.Forms.Button()
        Me.ReportListBox = New System.Windows.Forms.ListBox()
        Me.ClearLogButton = New System.Windows.Forms.Button()
        Me.IxverenteConfigButton = New System.Windows.Forms.Button()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.CentralTabPage = New System.Windows.Forms.TabPage()
        Me.CentralVersionButton = New System.Windows.Forms.Button()
        Me.ResetCentralDatabaseButton = New System.Windows.Forms.Button()
        Me.ClientTabPage = New System.Windows.Forms.TabPage()
        Me.TestTerminalPublicationsButton = New System.Windows.Forms.Button()
        Me.ClientVersionButton = New System.Windows.Forms.Button()
        Me.RemoteIpPortLabel = New System.Windows.Forms.Label()
        Me.RemoteTokenLabel = New System.Windows.Forms.Label()
        Me.RemoteTokenTextBox = New System.Windows.Forms.TextBox()
        Me.TestRemoteConnectionButton = New System.Windows.Forms.Button()
        Me.ResetClientDatabaseButton = New System.Windows.Forms.Button()
        Me.ClientTwoTabPage = New System.Windows.Forms.TabPage()
        Me.TerminalSyncStatusGroupBox = New System.Windows.Forms.GroupBox()
        Me.TerminalSyncListView = New System.Windows.Forms.ListView()
        Me.ListTerminalSyncButton = New System.Windows.Forms.Button()
        Me.OthersTabPage = New System.Windows.Forms.TabPage()
        Me.ApplicationTabPage = New System.Windows.Forms.TabPage()
        Me.SetBrandButton = New System.Windows.Forms.Button()
        Me.BrandLabel = New System.Windows.Forms.Label()
        Me.ForcedApplicationTextBox = New System.Windows.Forms.TextBox()
        Me.ApplicationLabel = New System.Windows.Forms.Label()
        Me.ForcedBrandTextBox = New System.Windows.Forms.TextBox()
        Me.ApplicationCaptionLabel = New System.Windows.Forms.Label()
        Me.CurrentApplicationLabel = New System.Windows.Forms.Label()
        Me.GeneralGroupBox.SuspendLayout()
        Me.CentralPublicationsGroupBox.SuspendLayout()
        Me.ClientPublicationsGroupBox.SuspendLayout()
        Me.CentralSalesGroupBox.SuspendLayout()
        Me.ClientSalesGroupBox.SuspendLayout()
        Me.AgentAddressGroupBox.SuspendLayout()
        Me.TerminalGroupBox.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.CentralTabPage.SuspendLayout()
        Me.ClientTabPage.SuspendLayout()
        Me.ClientTwoTabPage.SuspendLayout()
        Me.TerminalSyncStatusGroupBox.SuspendLayout()
        Me.OthersTabPage.SuspendLayout()
        Me.ApplicationTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdSalir
        '
        Me.ExitButton.Location = New System.Drawing.Point(849, 599)
        Me.ExitButton.Name = "cmdSalir"
        Me.ExitButton.Size = New System.Drawing.Size(123, 54)
        Me.ExitButton.TabIndex = 1
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'cmdTestEnviar
        '
        Me.TestSendButton.Location = New System.Drawing.Point(16, 109)
        Me.TestSendButton.Name = "cmdTestEnviar"
        Me.TestSendButton.Size = New System.Drawing.Size(123, 37)
        Me.TestSendButton.TabIndex = 11
        Me.TestSendButton.Text = "TEST ENVIAR"
        Me.TestSendButton.UseVisualStyleBackColor = True
        '
        'cmdTestECHO
        '
        Me.TestEchoButton.Location = New System.Drawing.Point(16, 24)
        Me.TestEchoButton.Name = "cmdTestECHO"
        Me.TestEchoButton.Size = New System.Drawing.Size(123, 37)
        Me.TestEchoButton.TabIndex = 9
        Me.TestEchoButton.Text = "TEST ECHO"
        Me.TestEchoButton.UseVisualStyleBackColor = True
        '
        'txtAgenteCentral
        '
        Me.CentralAgentTextBox.Location = New System.Drawing.Point(16, 14)
        Me.CentralAgentTextBox.Name = "txtAgenteCentral"
        Me.CentralAgentTextBox.ReadOnly = True
        Me.CentralAgentTextBox.Size = New System.Drawing.Size(80, 20)
        Me.CentralAgentTextBox.TabIndex = 13
        Me.CentralAgentTextBox.Text = "localhost"
        '
        'PrintDialog1
        '
        Me.PrintSettingsDialog.UseEXDialog = True
        '
        'GroupBox1
        '
        Me.GeneralGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GeneralGroupBox.Controls.Add(Me.TestConcurrentLoadButton)
        Me.GeneralGroupBox.Controls.Add(Me.TestEchoButton)
        Me.GeneralGroupBox.Controls.Add(Me.TestSendButton)
        Me.GeneralGroupBox.Location = New System.Drawing.Point(15, 12)
        Me.GeneralGroupBox.Name = "GroupBox1"
        Me.GeneralGroupBox.Size = New System.Drawing.Size(236, 198)
        Me.GeneralGroupBox.TabIndex = 17
        Me.GeneralGroupBox.TabStop = False
        Me.GeneralGroupBox.Text = "General"
        '
        'cmdTestCargaConcurrente
        '
        Me.TestConcurrentLoadButton.Location = New System.Drawing.Point(16, 149)
        Me.TestConcurrentLoadButton.Name = "cmdTestCargaConcurrente"
        Me.TestConcurrentLoadButton.Size = New System.Drawing.Size(123, 37)
        Me.TestConcurrentLoadButton.TabIndex = 12
        Me.TestConcurrentLoadButton.Text = "TEST CARGA CONCURRENTE"
        Me.TestConcurrentLoadButton.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.CentralPublicationsGroupBox.BackColor = System.Drawing.Color.Moccasin
        Me.CentralPublicationsGroupBox.Controls.Add(Me.TemplateTextBox)
        Me.CentralPublicationsGroupBox.Controls.Add(Me.PublishTemplateButton)
        Me.CentralPublicationsGroupBox.Controls.Add(Me.DeletePublicationButton)
        Me.CentralPublicationsGroupBox.Controls.Add(Me.PublicationsListView)
        Me.CentralPublicationsGroupBox.Controls.Add(Me.ListPublicationsButton)
        Me.CentralPublicationsGroupBox.Controls.Add(Me.PublicationDescriptionLabel)
        Me.CentralPublicationsGroupBox.Controls.Add(Me.PublicationDescriptionTextBox)
        Me.CentralPublicationsGroupBox.Controls.Add(Me.DateTimeSelector)
        Me.CentralPublicationsGroupBox.Controls.Add(Me.IsFutureCheckBox)
        Me.CentralPublicationsGroupBox.Location = New System.Drawing.Point(6, 50)
        Me.CentralPublicationsGroupBox.Name = "GroupBox2"
        Me.CentralPublicationsGroupBox.Size = New System.Drawing.Size(438, 325)
        Me.CentralPublicationsGroupBox.TabIndex = 18
        Me.CentralPublicationsGroupBox.TabStop = False
        Me.CentralPublicationsGroupBox.Text = "PUBLICACIONES EN TPV CENTRAL"
        '
        'txtPlantilla
        '
        Me.TemplateTextBox.Location = New System.Drawing.Point(249, 92)
        Me.TemplateTextBox.Name = "txtPlantilla"
        Me.TemplateTextBox.Size = New System.Drawing.Size(176, 20)
        Me.TemplateTextBox.TabIndex = 73
        Me.TemplateTextBox.Text = "123"
        '
        'BtnGenerarPaquetePlantilla
        '
        Me.PublishTemplateButton.Location = New System.Drawing.Point(248, 115)
        Me.PublishTemplateButton.Name = "BtnGenerarPaquetePlantilla"
        Me.PublishTemplateButton.Size = New System.Drawing.Size(178, 37)
        Me.PublishTemplateButton.TabIndex = 72
        Me.PublishTemplateButton.Text = "PUBLICAR PLANTILLA"
        Me.PublishTemplateButton.UseVisualStyleBackColor = True
        '
        'cmdBorrarPublicacion
        '
        Me.DeletePublicationButton.Location = New System.Drawing.Point(247, 164)
        Me.DeletePublicationButton.Name = "cmdBorrarPublicacion"
        Me.DeletePublicationButton.Size = New System.Drawing.Size(178, 37)
        Me.DeletePublicationButton.TabIndex = 71
        Me.DeletePublicationButton.Text = "BORRAR PUBLICACIÓN"
        Me.DeletePublicationButton.UseVisualStyleBackColor = True
        '
        'ListViewPublicaciones
        '
        Me.PublicationsListView.HideSelection = False
        Me.PublicationsListView.Location = New System.Drawing.Point(14, 206)
        Me.PublicationsListView.Name = "ListViewPublicaciones"
        Me.PublicationsListView.Size = New System.Drawing.Size(411, 111)
        Me.PublicationsListView.TabIndex = 70
        Me.PublicationsListView.UseCompatibleStateImageBehavior = False
        '
        'cmdTestListarPublicaciones
        '
        Me.ListPublicationsButton.Location = New System.Drawing.Point(14, 161)
        Me.ListPublicationsButton.Name = "cmdTestListarPublicaciones"
        Me.ListPublicationsButton.Size = New System.Drawing.Size(178, 37)
        Me.ListPublicationsButton.TabIndex = 20
        Me.ListPublicationsButton.Text = "LISTAR PUBLICACIONES"
        Me.ListPublicationsButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.PublicationDescriptionLabel.AutoSize = True
        Me.PublicationDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PublicationDescriptionLabel.Location = New System.Drawing.Point(222, 23)
        Me.PublicationDescriptionLabel.Name = "Label4"
        Me.PublicationDescriptionLabel.Size = New System.Drawing.Size(143, 15)
        Me.PublicationDescriptionLabel.TabIndex = 19
        Me.PublicationDescriptionLabel.Text = "Descripción publicación"
        '
        'txtDescripcionPublicacion
        '
        Me.PublicationDescriptionTextBox.Location = New System.Drawing.Point(16, 21)
        Me.PublicationDescriptionTextBox.Name = "txtDescripcionPublicacion"
        Me.PublicationDescriptionTextBox.Size = New System.Drawing.Size(201, 20)
        Me.PublicationDescriptionTextBox.TabIndex = 18
        Me.PublicationDescriptionTextBox.Text = "Tarifa de Test"
        '
        'PickFechaHora
        '
        Me.DateTimeSelector.CustomFormat = "yyyy/MM/dd HH:mm:ss"
        Me.DateTimeSelector.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeSelector.Location = New System.Drawing.Point(199, 63)
        Me.DateTimeSelector.Name = "PickFechaHora"
        Me.DateTimeSelector.Size = New System.Drawing.Size(148, 20)
        Me.DateTimeSelector.TabIndex = 17
        '
        'chkEsAFuturo
        '
        Me.IsFutureCheckBox.AutoSize = True
        Me.IsFutureCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IsFutureCheckBox.Location = New System.Drawing.Point(199, 45)
        Me.IsFutureCheckBox.Name = "chkEsAFuturo"
        Me.IsFutureCheckBox.Size = New System.Drawing.Size(90, 19)
        Me.IsFutureCheckBox.TabIndex = 16
        Me.IsFutureCheckBox.Text = "Es A Futuro"
        Me.IsFutureCheckBox.UseVisualStyleBackColor = True
        '
        'cmdNormalizaLimpia
        '
        Me.NormalizeCleanPublicationsButton.Location = New System.Drawing.Point(461, 39)
        Me.NormalizeCleanPublicationsButton.Name = "cmdNormalizaLimpia"
        Me.NormalizeCleanPublicationsButton.Size = New System.Drawing.Size(222, 37)
        Me.NormalizeCleanPublicationsButton.TabIndex = 72
        Me.NormalizeCleanPublicationsButton.Text = "NORMALIZA && LIMPIA PUBLICACIONES"
        Me.NormalizeCleanPublicationsButton.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.ClientPublicationsGroupBox.BackColor = System.Drawing.Color.LightYellow
        Me.ClientPublicationsGroupBox.Controls.Add(Me.IxverentePublicationButton)
        Me.ClientPublicationsGroupBox.Controls.Add(Me.AvailablePublicationsListView)
        Me.ClientPublicationsGroupBox.Controls.Add(Me.IxverenteAllButton)
        Me.ClientPublicationsGroupBox.Controls.Add(Me.ListAvailablePublicationsButton)
        Me.ClientPublicationsGroupBox.Location = New System.Drawing.Point(3, 113)
        Me.ClientPublicationsGroupBox.Name = "GroupBox3"
        Me.ClientPublicationsGroupBox.Size = New System.Drawing.Size(438, 260)
        Me.ClientPublicationsGroupBox.TabIndex = 19
        Me.ClientPublicationsGroupBox.TabStop = False
        Me.ClientPublicationsGroupBox.Text = "PUBLICACIONES EN TPV CLIENTE"
        '
        'cmdIxverenrPublicacion
        '
        Me.IxverentePublicationButton.Location = New System.Drawing.Point(243, 24)
        Me.IxverentePublicationButton.Name = "cmdIxverenrPublicacion"
        Me.IxverentePublicationButton.Size = New System.Drawing.Size(175, 37)
        Me.IxverentePublicationButton.TabIndex = 72
        Me.IxverentePublicationButton.Text = "IXVERENR PUBLICACIÓN"
        Me.IxverentePublicationButton.UseVisualStyleBackColor = True
        '
        'ListViewPublicacionesDisponibles
        '
        Me.AvailablePublicationsListView.HideSelection = False
        Me.AvailablePublicationsListView.Location = New System.Drawing.Point(8, 70)
        Me.AvailablePublicationsListView.Name = "ListViewPublicacionesDisponibles"
        Me.AvailablePublicationsListView.Size = New System.Drawing.Size(411, 140)
        Me.AvailablePublicationsListView.TabIndex = 71
        Me.AvailablePublicationsListView.UseCompatibleStateImageBehavior = False
        '
        'ButtonIxverenrTodo
        '
        Me.IxverenteAllButton.Location = New System.Drawing.Point(15, 216)
        Me.IxverenteAllButton.Name = "ButtonIxverenrTodo"
        Me.IxverenteAllButton.Size = New System.Drawing.Size(175, 37)
        Me.IxverenteAllButton.TabIndex = 74
        Me.IxverenteAllButton.Text = "IXVERENR TODO"
        Me.IxverenteAllButton.UseVisualStyleBackColor = True
        '
        'cmdTestListarPublicacionesDisponibles
        '
        Me.ListAvailablePublicationsButton.Location = New System.Drawing.Point(11, 23)
        Me.ListAvailablePublicationsButton.Name = "cmdTestListarPublicacionesDisponibles"
        Me.ListAvailablePublicationsButton.Size = New System.Drawing.Size(224, 37)
        Me.ListAvailablePublicationsButton.TabIndex = 21
        Me.ListAvailablePublicationsButton.Text = "LISTAR PUBLICACIONES DISPONIBLES"
        Me.ListAvailablePublicationsButton.UseVisualStyleBackColor = True
        '
        'cmdSyncTerminal
        '
        Me.SyncTerminalButton.Location = New System.Drawing.Point(461, 217)
        Me.SyncTerminalButton.Name = "cmdSyncTerminal"
        Me.SyncTerminalButton.Size = New System.Drawing.Size(175, 37)
        Me.SyncTerminalButton.TabIndex = 75
        Me.SyncTerminalButton.Text = "SYNC TERMINAL"
        Me.SyncTerminalButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(101, 49)
        Me.TerminalLabel.Name = "Label3"
        Me.TerminalLabel.Size = New System.Drawing.Size(56, 15)
        Me.TerminalLabel.TabIndex = 16
        Me.TerminalLabel.Text = "Terminal"
        '
        'txtTerminal
        '
        Me.TerminalTextBox.Location = New System.Drawing.Point(7, 47)
        Me.TerminalTextBox.Name = "txtTerminal"
        Me.TerminalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.TerminalTextBox.TabIndex = 15
        Me.TerminalTextBox.Text = "1"
        '
        'btnEnviarDatosTerminal
        '
        Me.SendTerminalDataButton.Location = New System.Drawing.Point(18, 18)
        Me.SendTerminalDataButton.Name = "btnEnviarDatosTerminal"
        Me.SendTerminalDataButton.Size = New System.Drawing.Size(178, 37)
        Me.SendTerminalDataButton.TabIndex = 12
        Me.SendTerminalDataButton.Text = "ENVIAR DATOS TERMINAL"
        Me.SendTerminalDataButton.UseVisualStyleBackColor = True
        '
        'txtAgenteCliente
        '
        Me.ClientAgentTextBox.Location = New System.Drawing.Point(7, 14)
        Me.ClientAgentTextBox.Name = "txtAgenteCliente"
        Me.ClientAgentTextBox.ReadOnly = True
        Me.ClientAgentTextBox.Size = New System.Drawing.Size(80, 20)
        Me.ClientAgentTextBox.TabIndex = 13
        Me.ClientAgentTextBox.Text = "localhost"
        '
        'GroupBox4
        '
        Me.CentralSalesGroupBox.BackColor = System.Drawing.Color.Moccasin
        Me.CentralSalesGroupBox.Controls.Add(Me.IxverenteAllCompaniesSalesButton)
        Me.CentralSalesGroupBox.Controls.Add(Me.IxverenteMyCompanySalesButton)
        Me.CentralSalesGroupBox.Controls.Add(Me.IxverenteSelectedSalesButton)
        Me.CentralSalesGroupBox.Controls.Add(Me.AvailableShipmentsListView)
        Me.CentralSalesGroupBox.Controls.Add(Me.ListAvailableShipmentsButton)
        Me.CentralSalesGroupBox.Location = New System.Drawing.Point(6, 376)
        Me.CentralSalesGroupBox.Name = "GroupBox4"
        Me.CentralSalesGroupBox.Size = New System.Drawing.Size(438, 254)
        Me.CentralSalesGroupBox.TabIndex = 20
        Me.CentralSalesGroupBox.TabStop = False
        Me.CentralSalesGroupBox.Text = "ENVÍOS VENTAS EN TPV CENTRAL"
        '
        'cmdIxverenrVentasTodasEmpresas
        '
        Me.IxverenteAllCompaniesSalesButton.Location = New System.Drawing.Point(249, 212)
        Me.IxverenteAllCompaniesSalesButton.Name = "cmdIxverenrVentasTodasEmpresas"
        Me.IxverenteAllCompaniesSalesButton.Size = New System.Drawing.Size(175, 37)
        Me.IxverenteAllCompaniesSalesButton.TabIndex = 78
        Me.IxverenteAllCompaniesSalesButton.Text = "IXVERENR VENTAS TODAS LAS EMPRESAS"
        Me.IxverenteAllCompaniesSalesButton.UseVisualStyleBackColor = True
        '
        'cmdIxverenrVentasMiEmpresa
        '
        Me.IxverenteMyCompanySalesButton.Location = New System.Drawing.Point(13, 212)
        Me.IxverenteMyCompanySalesButton.Name = "cmdIxverenrVentasMiEmpresa"
        Me.IxverenteMyCompanySalesButton.Size = New System.Drawing.Size(175, 37)
        Me.IxverenteMyCompanySalesButton.TabIndex = 77
        Me.IxverenteMyCompanySalesButton.Text = "IXVERENR VENTAS MI EMPRESA"
        Me.IxverenteMyCompanySalesButton.UseVisualStyleBackColor = True
        '
        'cmdIxverenrVentasSeleccion
        '
        Me.IxverenteSelectedSalesButton.Location = New System.Drawing.Point(249, 19)
        Me.IxverenteSelectedSalesButton.Name = "cmdIxverenrVentasSeleccion"
        Me.IxverenteSelectedSalesButton.Size = New System.Drawing.Size(175, 37)
        Me.IxverenteSelectedSalesButton.TabIndex = 76
        Me.IxverenteSelectedSalesButton.Text = "IXVERENR VENTAS SELECC."
        Me.IxverenteSelectedSalesButton.UseVisualStyleBackColor = True
        '
        'ListViewEnviosDisponibles
        '
        Me.AvailableShipmentsListView.HideSelection = False
        Me.AvailableShipmentsListView.Location = New System.Drawing.Point(14, 66)
        Me.AvailableShipmentsListView.Name = "ListViewEnviosDisponibles"
        Me.AvailableShipmentsListView.Size = New System.Drawing.Size(411, 140)
        Me.AvailableShipmentsListView.TabIndex = 75
        Me.AvailableShipmentsListView.UseCompatibleStateImageBehavior = False
        '
        'cmdListarEnviosDisponibles
        '
        Me.ListAvailableShipmentsButton.Location = New System.Drawing.Point(17, 19)
        Me.ListAvailableShipmentsButton.Name = "cmdListarEnviosDisponibles"
        Me.ListAvailableShipmentsButton.Size = New System.Drawing.Size(212, 37)
        Me.ListAvailableShipmentsButton.TabIndex = 74
        Me.ListAvailableShipmentsButton.Text = "LISTAR ENVÍOS DISPONIBLES"
        Me.ListAvailableShipmentsButton.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.ClientSalesGroupBox.BackColor = System.Drawing.Color.LightYellow
        Me.ClientSalesGroupBox.Controls.Add(Me.ShipmentsListView)
        Me.ClientSalesGroupBox.Controls.Add(Me.ListShipmentsButton)
        Me.ClientSalesGroupBox.Controls.Add(Me.SendTerminalDataButton)
        Me.ClientSalesGroupBox.Location = New System.Drawing.Point(3, 374)
        Me.ClientSalesGroupBox.Name = "GroupBox5"
        Me.ClientSalesGroupBox.Size = New System.Drawing.Size(438, 251)
        Me.ClientSalesGroupBox.TabIndex = 21
        Me.ClientSalesGroupBox.TabStop = False
        Me.ClientSalesGroupBox.Text = "ENVÍOS VENTAS EN TPV CLIENTE"
        '
        'ListViewEnvios
        '
        Me.ShipmentsListView.HideSelection = False
        Me.ShipmentsListView.Location = New System.Drawing.Point(14, 103)
        Me.ShipmentsListView.Name = "ListViewEnvios"
        Me.ShipmentsListView.Size = New System.Drawing.Size(411, 140)
        Me.ShipmentsListView.TabIndex = 73
        Me.ShipmentsListView.UseCompatibleStateImageBehavior = False
        '
        'cmdListarEnvios
        '
        Me.ListShipmentsButton.Location = New System.Drawing.Point(17, 58)
        Me.ListShipmentsButton.Name = "cmdListarEnvios"
        Me.ListShipmentsButton.Size = New System.Drawing.Size(144, 37)
        Me.ListShipmentsButton.TabIndex = 72
        Me.ListShipmentsButton.Text = "LISTAR ENVÍOS "
        Me.ListShipmentsButton.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.AgentAddressGroupBox.BackColor = System.Drawing.Color.Moccasin
        Me.AgentAddressGroupBox.Controls.Add(Me.CentralAgentAddressButton)
        Me.AgentAddressGroupBox.Controls.Add(Me.CentralAgentTextBox)
        Me.AgentAddressGroupBox.Location = New System.Drawing.Point(6, 3)
        Me.AgentAddressGroupBox.Name = "GroupBox6"
        Me.AgentAddressGroupBox.Size = New System.Drawing.Size(438, 46)
        Me.AgentAddressGroupBox.TabIndex = 22
        Me.AgentAddressGroupBox.TabStop = False
        '
        'ButtonDireccionAgenteCentral
        '
        Me.CentralAgentAddressButton.Location = New System.Drawing.Point(111, 9)
        Me.CentralAgentAddressButton.Name = "ButtonDireccionAgenteCentral"
        Me.CentralAgentAddressButton.Size = New System.Drawing.Size(321, 31)
        Me.CentralAgentAddressButton.TabIndex = 72
        Me.CentralAgentAddressButton.Text = "Dirección Agente Central Sincronización"
        Me.CentralAgentAddressButton.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.TerminalGroupBox.BackColor = System.Drawing.Color.LightYellow
        Me.TerminalGroupBox.Controls.Add(Me.TestTerminalPublicationsButton)
        Me.TerminalGroupBox.Controls.Add(Me.ClientAgentAddressButton)
        Me.TerminalGroupBox.Controls.Add(Me.TerminalTextBox)
        Me.TerminalGroupBox.Controls.Add(Me.TerminalLabel)
        Me.TerminalGroupBox.Controls.Add(Me.ClientAgentTextBox)
        Me.TerminalGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.TerminalGroupBox.Name = "GroupBox7"
        Me.TerminalGroupBox.Size = New System.Drawing.Size(438, 110)
        Me.TerminalGroupBox.TabIndex = 23
        Me.TerminalGroupBox.TabStop = False
        '
        'ButtonDireccionAgenteTerminal
        '
        Me.ClientAgentAddressButton.Location = New System.Drawing.Point(103, 8)
        Me.ClientAgentAddressButton.Name = "ButtonDireccionAgenteTerminal"
        Me.ClientAgentAddressButton.Size = New System.Drawing.Size(190, 31)
        Me.ClientAgentAddressButton.TabIndex = 73
        Me.ClientAgentAddressButton.Text = "Dir. Agente Cliente Sincronización"
        Me.ClientAgentAddressButton.UseVisualStyleBackColor = True
        '
        'txtAgenteCentralRemoto
        '
        Me.RemoteCentralAgentTextBox.Location = New System.Drawing.Point(470, 42)
        Me.RemoteCentralAgentTextBox.Name = "txtAgenteCentralRemoto"
        Me.RemoteCentralAgentTextBox.Size = New System.Drawing.Size(132, 20)
        Me.RemoteCentralAgentTextBox.TabIndex = 75
        Me.RemoteCentralAgentTextBox.Text = "127.0.0.1:9022"
        '
        'Label1
        '
        Me.RemoteCentralAgentLabel.AutoSize = True
        Me.RemoteCentralAgentLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteCentralAgentLabel.Location = New System.Drawing.Point(557, 6)
        Me.RemoteCentralAgentLabel.Name = "Label1"
        Me.RemoteCentralAgentLabel.Size = New System.Drawing.Size(138, 15)
        Me.RemoteCentralAgentLabel.TabIndex = 76
        Me.RemoteCentralAgentLabel.Text = "Agente Central Remoto"
        '
        'btnSincronizacionGeneral
        '
        Me.GeneralSyncButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GeneralSyncButton.ForeColor = System.Drawing.Color.White
        Me.GeneralSyncButton.Location = New System.Drawing.Point(532, 76)
        Me.GeneralSyncButton.Name = "btnSincronizacionGeneral"
        Me.GeneralSyncButton.Size = New System.Drawing.Size(169, 41)
        Me.GeneralSyncButton.TabIndex = 74
        Me.GeneralSyncButton.Text = "Sync Agente Cliente"
        Me.GeneralSyncButton.UseVisualStyleBackColor = False
        '
        'ListBoxRapport
        '
        Me.ReportListBox.FormattingEnabled = True
        Me.ReportListBox.Location = New System.Drawing.Point(15, 222)
        Me.ReportListBox.Name = "ListBoxRapport"
        Me.ReportListBox.Size = New System.Drawing.Size(279, 225)
        Me.ReportListBox.TabIndex = 24
        '
        'ButtonBorrarlog
        '
        Me.ClearLogButton.Location = New System.Drawing.Point(15, 453)
        Me.ClearLogButton.Name = "ButtonBorrarlog"
        Me.ClearLogButton.Size = New System.Drawing.Size(123, 54)
        Me.ClearLogButton.TabIndex = 25
        Me.ClearLogButton.Text = "Borrar log"
        Me.ClearLogButton.UseVisualStyleBackColor = True
        '
        'ButtonIxverenrConfig
        '
        Me.IxverenteConfigButton.Location = New System.Drawing.Point(146, 470)
        Me.IxverenteConfigButton.Name = "ButtonIxverenrConfig"
        Me.IxverenteConfigButton.Size = New System.Drawing.Size(123, 37)
        Me.IxverenteConfigButton.TabIndex = 26
        Me.IxverenteConfigButton.Text = "ixverenr config"
        Me.IxverenteConfigButton.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.MainTabControl.Controls.Add(Me.CentralTabPage)
        Me.MainTabControl.Controls.Add(Me.ClientTabPage)
        Me.MainTabControl.Controls.Add(Me.ClientTwoTabPage)
        Me.MainTabControl.Controls.Add(Me.OthersTabPage)
        Me.MainTabControl.Controls.Add(Me.ApplicationTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(6, 4)
        Me.MainTabControl.Name = "TabControl1"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(834, 653)
        Me.MainTabControl.TabIndex = 27
        '
        'TabCentral
        '
        Me.CentralTabPage.Controls.Add(Me.CentralVersionButton)
        Me.CentralTabPage.Controls.Add(Me.ResetCentralDatabaseButton)
        Me.CentralTabPage.Controls.Add(Me.NormalizeCleanPublicationsButton)
        Me.CentralTabPage.Controls.Add(Me.AgentAddressGroupBox)
        Me.CentralTabPage.Controls.Add(Me.CentralPublicationsGroupBox)
        Me.CentralTabPage.Controls.Add(Me.CentralSalesGroupBox)
        Me.CentralTabPage.Location = New System.Drawing.Point(4, 22)
        Me.CentralTabPage.Name = "TabCentral"
        Me.CentralTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.CentralTabPage.Size = New System.Drawing.Size(826, 627)
        Me.CentralTabPage.TabIndex = 0
        Me.CentralTabPage.Text = "Central Sincronización"
        Me.CentralTabPage.UseVisualStyleBackColor = True
        '
        'cmdVersionCentral
        '
        Me.CentralVersionButton.Location = New System.Drawing.Point(460, 134)
        Me.CentralVersionButton.Name = "cmdVersionCentral"
        Me.CentralVersionButton.Size = New System.Drawing.Size(222, 37)
        Me.CentralVersionButton.TabIndex = 74
        Me.CentralVersionButton.Text = "VERSIÓN DESDE CENTRAL"
        Me.CentralVersionButton.UseVisualStyleBackColor = True
        '
        'cmdResetearBaseDatosCentral
        '
        Me.ResetCentralDatabaseButton.Location = New System.Drawing.Point(460, 86)
        Me.ResetCentralDatabaseButton.Name = "cmdResetearBaseDatosCentral"
        Me.ResetCentralDatabaseButton.Size = New System.Drawing.Size(222, 37)
        Me.ResetCentralDatabaseButton.TabIndex = 73
        Me.ResetCentralDatabaseButton.Text = "RESETEAR BASE DATOS CENTRAL"
        Me.ResetCentralDatabaseButton.UseVisualStyleBackColor = True
        '
        'TabCliente
        '
        Me.ClientTabPage.Controls.Add(Me.ClientVersionButton)
        Me.ClientTabPage.Controls.Add(Me.RemoteIpPortLabel)
        Me.ClientTabPage.Controls.Add(Me.RemoteTokenLabel)
        Me.ClientTabPage.Controls.Add(Me.RemoteTokenTextBox)
        Me.ClientTabPage.Controls.Add(Me.TestRemoteConnectionButton)
        Me.ClientTabPage.Controls.Add(Me.RemoteCentralAgentLabel)
        Me.ClientTabPage.Controls.Add(Me.RemoteCentralAgentTextBox)
        Me.ClientTabPage.Controls.Add(Me.ResetClientDatabaseButton)
        Me.ClientTabPage.Controls.Add(Me.SyncTerminalButton)
        Me.ClientTabPage.Controls.Add(Me.TerminalGroupBox)
        Me.ClientTabPage.Controls.Add(Me.ClientSalesGroupBox)
        Me.ClientTabPage.Controls.Add(Me.GeneralSyncButton)
        Me.ClientTabPage.Controls.Add(Me.ClientPublicationsGroupBox)
        Me.ClientTabPage.Location = New System.Drawing.Point(4, 22)
        Me.ClientTabPage.Name = "TabCliente"
        Me.ClientTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ClientTabPage.Size = New System.Drawing.Size(826, 627)
        Me.ClientTabPage.TabIndex = 1
        Me.ClientTabPage.Text = "Cliente Sincronización"
        Me.ClientTabPage.UseVisualStyleBackColor = True
        '
        'cmdTestPublicacionesParaTerminal
        '
        Me.TestTerminalPublicationsButton.Location = New System.Drawing.Point(180, 45)
        Me.TestTerminalPublicationsButton.Name = "cmdTestPublicacionesParaTerminal"
        Me.TestTerminalPublicationsButton.Size = New System.Drawing.Size(209, 26)
        Me.TestTerminalPublicationsButton.TabIndex = 82
        Me.TestTerminalPublicationsButton.Text = "PUBLICACIONES PARA TERMINAL"
        Me.TestTerminalPublicationsButton.UseVisualStyleBackColor = True
        '
        'cmdVersionCliente
        '
        Me.ClientVersionButton.Location = New System.Drawing.Point(462, 310)
        Me.ClientVersionButton.Name = "cmdVersionCliente"
        Me.ClientVersionButton.Size = New System.Drawing.Size(222, 37)
        Me.ClientVersionButton.TabIndex = 81
        Me.ClientVersionButton.Text = "VERSIÓN DESDE CLIENTE"
        Me.ClientVersionButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.RemoteIpPortLabel.AutoSize = True
        Me.RemoteIpPortLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteIpPortLabel.Location = New System.Drawing.Point(468, 24)
        Me.RemoteIpPortLabel.Name = "Label5"
        Me.RemoteIpPortLabel.Size = New System.Drawing.Size(45, 15)
        Me.RemoteIpPortLabel.TabIndex = 80
        Me.RemoteIpPortLabel.Text = "IP:Port"
        '
        'Label2
        '
        Me.RemoteTokenLabel.AutoSize = True
        Me.RemoteTokenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteTokenLabel.Location = New System.Drawing.Point(638, 25)
        Me.RemoteTokenLabel.Name = "Label2"
        Me.RemoteTokenLabel.Size = New System.Drawing.Size(87, 15)
        Me.RemoteTokenLabel.TabIndex = 79
        Me.RemoteTokenLabel.Text = "Token Acceso"
        '
        'txtAgenteCentralRemotoToken
        '
        Me.RemoteTokenTextBox.Location = New System.Drawing.Point(637, 41)
        Me.RemoteTokenTextBox.Name = "txtAgenteCentralRemotoToken"
        Me.RemoteTokenTextBox.Size = New System.Drawing.Size(132, 20)
        Me.RemoteTokenTextBox.TabIndex = 78
        '
        'btnTestConexionRemota
        '
        Me.TestRemoteConnectionButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.TestRemoteConnectionButton.ForeColor = System.Drawing.Color.White
        Me.TestRemoteConnectionButton.Location = New System.Drawing.Point(532, 121)
        Me.TestRemoteConnectionButton.Name = "btnTestConexionRemota"
        Me.TestRemoteConnectionButton.Size = New System.Drawing.Size(169, 41)
        Me.TestRemoteConnectionButton.TabIndex = 77
        Me.TestRemoteConnectionButton.Text = "Test Conexión Remota"
        Me.TestRemoteConnectionButton.UseVisualStyleBackColor = False
        '
        'cmdResetearBaseDatosCliente
        '
        Me.ResetClientDatabaseButton.Location = New System.Drawing.Point(462, 263)
        Me.ResetClientDatabaseButton.Name = "cmdResetearBaseDatosCliente"
        Me.ResetClientDatabaseButton.Size = New System.Drawing.Size(222, 37)
        Me.ResetClientDatabaseButton.TabIndex = 76
        Me.ResetClientDatabaseButton.Text = "RESETEAR BASE DATOS CLIENTE"
        Me.ResetClientDatabaseButton.UseVisualStyleBackColor = True
        '
        'TabCliente2
        '
        Me.ClientTwoTabPage.Controls.Add(Me.TerminalSyncStatusGroupBox)
        Me.ClientTwoTabPage.Location = New System.Drawing.Point(4, 22)
        Me.ClientTwoTabPage.Name = "TabCliente2"
        Me.ClientTwoTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ClientTwoTabPage.Size = New System.Drawing.Size(826, 627)
        Me.ClientTwoTabPage.TabIndex = 2
        Me.ClientTwoTabPage.Text = "Cliente Sincronización 2"
        Me.ClientTwoTabPage.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.TerminalSyncStatusGroupBox.BackColor = System.Drawing.Color.LightYellow
        Me.TerminalSyncStatusGroupBox.Controls.Add(Me.TerminalSyncListView)
        Me.TerminalSyncStatusGroupBox.Controls.Add(Me.ListTerminalSyncButton)
        Me.TerminalSyncStatusGroupBox.Location = New System.Drawing.Point(9, 15)
        Me.TerminalSyncStatusGroupBox.Name = "GroupBox8"
        Me.TerminalSyncStatusGroupBox.Size = New System.Drawing.Size(788, 337)
        Me.TerminalSyncStatusGroupBox.TabIndex = 22
        Me.TerminalSyncStatusGroupBox.TabStop = False
        Me.TerminalSyncStatusGroupBox.Text = "ESTADO SINCRONIZACIÓN DE LOS TERMINALES"
        '
        'ListViewSyncTerminales
        '
        Me.TerminalSyncListView.HideSelection = False
        Me.TerminalSyncListView.Location = New System.Drawing.Point(12, 70)
        Me.TerminalSyncListView.Name = "ListViewSyncTerminales"
        Me.TerminalSyncListView.Size = New System.Drawing.Size(750, 246)
        Me.TerminalSyncListView.TabIndex = 73
        Me.TerminalSyncListView.UseCompatibleStateImageBehavior = False
        '
        'CmdSyncTerminales
        '
        Me.ListTerminalSyncButton.Location = New System.Drawing.Point(13, 30)
        Me.ListTerminalSyncButton.Name = "CmdSyncTerminales"
        Me.ListTerminalSyncButton.Size = New System.Drawing.Size(186, 37)
        Me.ListTerminalSyncButton.TabIndex = 72
        Me.ListTerminalSyncButton.Text = "LISTAR SINCRONIZACIÓN TERMINALES"
        Me.ListTerminalSyncButton.UseVisualStyleBackColor = True
        '
        'TabOtros
        '
        Me.OthersTabPage.Controls.Add(Me.IxverenteConfigButton)
        Me.OthersTabPage.Controls.Add(Me.GeneralGroupBox)
        Me.OthersTabPage.Controls.Add(Me.ReportListBox)
        Me.OthersTabPage.Controls.Add(Me.ClearLogButton)
        Me.OthersTabPage.Location = New System.Drawing.Point(4, 22)
        Me.OthersTabPage.Name = "TabOtros"
        Me.OthersTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.OthersTabPage.Size = New System.Drawing.Size(826, 627)
        Me.OthersTabPage.TabIndex = 3
        Me.OthersTabPage.Text = "Otros"
        Me.OthersTabPage.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.ApplicationTabPage.Controls.Add(Me.SetBrandButton)
        Me.ApplicationTabPage.Controls.Add(Me.BrandLabel)
        Me.ApplicationTabPage.Controls.Add(Me.ForcedApplicationTextBox)
        Me.ApplicationTabPage.Controls.Add(Me.ApplicationLabel)
        Me.ApplicationTabPage.Controls.Add(Me.ForcedBrandTextBox)
        Me.ApplicationTabPage.Location = New System.Drawing.Point(4, 22)
        Me.ApplicationTabPage.Name = "TabPage1"
        Me.ApplicationTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ApplicationTabPage.Size = New System.Drawing.Size(826, 627)
        Me.ApplicationTabPage.TabIndex = 4
        Me.ApplicationTabPage.Text = "Aplicación"
        Me.ApplicationTabPage.UseVisualStyleBackColor = True
        '
        'ButtonEstablecerMarca
        '
        Me.SetBrandButton.Location = New System.Drawing.Point(15, 91)
        Me.SetBrandButton.Name = "ButtonEstablecerMarca"
        Me.SetBrandButton.Size = New System.Drawing.Size(186, 37)
        Me.SetBrandButton.TabIndex = 79
        Me.SetBrandButton.Text = "Establecer Marca"
        Me.SetBrandButton.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.BrandLabel.AutoSize = True
        Me.BrandLabel.Location = New System.Drawing.Point(27, 37)
        Me.BrandLabel.Name = "Label6"
        Me.BrandLabel.Size = New System.Drawing.Size(37, 13)
        Me.BrandLabel.TabIndex = 75
        Me.BrandLabel.Text = "Marca"
        '
        'TextBoxAplicacionForzada
        '
        Me.ForcedApplicationTextBox.Location = New System.Drawing.Point(87, 58)
        Me.ForcedApplicationTextBox.Name = "TextBoxAplicacionForzada"
        Me.ForcedApplicationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ForcedApplicationTextBox.TabIndex = 78
        Me.ForcedApplicationTextBox.Text = "Tpv-Net"
        '
        'Label7
        '
        Me.ApplicationLabel.AutoSize = True
        Me.ApplicationLabel.Location = New System.Drawing.Point(27, 58)
        Me.ApplicationLabel.Name = "Label7"
        Me.ApplicationLabel.Size = New System.Drawing.Size(56, 13)
        Me.ApplicationLabel.TabIndex = 76
        Me.ApplicationLabel.Text = "Aplicación"
        '
        'TextMarcaForzada
        '
        Me.ForcedBrandTextBox.Location = New System.Drawing.Point(87, 30)
        Me.ForcedBrandTextBox.Name = "TextMarcaForzada"
        Me.ForcedBrandTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ForcedBrandTextBox.TabIndex = 77
        Me.ForcedBrandTextBox.Text = "Kdi-Net"
        '
        'Label8
        '
        Me.ApplicationCaptionLabel.AutoSize = True
        Me.ApplicationCaptionLabel.Location = New System.Drawing.Point(858, 82)
        Me.ApplicationCaptionLabel.Name = "Label8"
        Me.ApplicationCaptionLabel.Size = New System.Drawing.Size(59, 13)
        Me.ApplicationCaptionLabel.TabIndex = 76
        Me.ApplicationCaptionLabel.Text = "Aplicacion:"
        '
        'LabelAplicacion
        '
        Me.CurrentApplicationLabel.AutoSize = True
        Me.CurrentApplicationLabel.Location = New System.Drawing.Point(873, 105)
        Me.CurrentApplicationLabel.Name = "LabelAplicacion"
        Me.CurrentApplicationLabel.Size = New System.Drawing.Size(0, 13)
        Me.CurrentApplicationLabel.TabIndex = 77
        '
        'FormComunicaciones2_Test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(985, 659)
        Me.Controls.Add(Me.CurrentApplicationLabel)
        Me.Controls.Add(Me.ApplicationCaptionLabel)
        Me.Controls.Add(Me.MainTabControl)
        Me.Controls.Add(Me.ExitButton)
        Me.Name = "FormComunicaciones2_Test"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormComunicaciones2_Test"
        Me.GeneralGroupBox.ResumeLayout(False)
        Me.CentralPublicationsGroupBox.ResumeLayout(False)
        Me.CentralPublicationsGroupBox.PerformLayout()
        Me.ClientPublicationsGroupBox.ResumeLayout(False)
        Me.CentralSalesGroupBox.ResumeLayout(False)
        Me.ClientSalesGroupBox.ResumeLayout(False)
        Me.AgentAddressGroupBox.ResumeLayout(False)
        Me.AgentAddressGroupBox.PerformLayout()
        Me.TerminalGroupBox.ResumeLayout(False)
        Me.TerminalGroupBox.PerformLayout()
        Me.MainTabControl.ResumeLayout(False)
        Me.CentralTabPage.ResumeLayout(False)
        Me.ClientTabPage.ResumeLayout(False)
        Me.ClientTabPage.PerformLayout()
        Me.ClientTwoTabPage.ResumeLayout(False)
        Me.TerminalSyncStatusGroupBox.ResumeLayout(False)
        Me.OthersTabPage.ResumeLayout(False)
        Me.ApplicationTabPage.ResumeLayout(False)
        Me.ApplicationTabPage.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents TestSendButton As System.Windows.Forms.Button
    Friend WithEvents TestEchoButton As System.Windows.Forms.Button
    Friend WithEvents CentralAgentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintSettingsDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents GeneralGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CentralPublicationsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ClientPublicationsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SendTerminalDataButton As System.Windows.Forms.Button
    Friend WithEvents ClientAgentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IsFutureCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimeSelector As System.Windows.Forms.DateTimePicker
    Friend WithEvents PublicationDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents PublicationDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ListPublicationsButton As System.Windows.Forms.Button
    Friend WithEvents PublicationsListView As System.Windows.Forms.ListView
    Friend WithEvents DeletePublicationButton As System.Windows.Forms.Button
    Friend WithEvents AvailablePublicationsListView As System.Windows.Forms.ListView
    Friend WithEvents ListAvailablePublicationsButton As System.Windows.Forms.Button
    Friend WithEvents IxverentePublicationButton As System.Windows.Forms.Button
    Friend WithEvents CentralSalesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ClientSalesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ShipmentsListView As System.Windows.Forms.ListView
    Friend WithEvents ListShipmentsButton As System.Windows.Forms.Button
    Friend WithEvents AgentAddressGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TerminalGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AvailableShipmentsListView As System.Windows.Forms.ListView
    Friend WithEvents ListAvailableShipmentsButton As System.Windows.Forms.Button
    Friend WithEvents IxverenteAllButton As System.Windows.Forms.Button
    Friend WithEvents ReportListBox As System.Windows.Forms.ListBox
    Friend WithEvents IxverenteSelectedSalesButton As System.Windows.Forms.Button
    Friend WithEvents GeneralSyncButton As System.Windows.Forms.Button
    Friend WithEvents IxverenteAllCompaniesSalesButton As System.Windows.Forms.Button
    Friend WithEvents IxverenteMyCompanySalesButton As System.Windows.Forms.Button
    Friend WithEvents CentralAgentAddressButton As System.Windows.Forms.Button
    Friend WithEvents ClientAgentAddressButton As System.Windows.Forms.Button
    Friend WithEvents ClearLogButton As System.Windows.Forms.Button
    Friend WithEvents IxverenteConfigButton As System.Windows.Forms.Button
    Friend WithEvents RemoteCentralAgentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RemoteCentralAgentLabel As System.Windows.Forms.Label
    Friend WithEvents NormalizeCleanPublicationsButton As System.Windows.Forms.Button
    Friend WithEvents SyncTerminalButton As System.Windows.Forms.Button
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents CentralTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ClientTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ClientTwoTabPage As System.Windows.Forms.TabPage
    Friend WithEvents OthersTabPage As System.Windows.Forms.TabPage
    Friend WithEvents TerminalSyncStatusGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TerminalSyncListView As System.Windows.Forms.ListView
    Friend WithEvents ListTerminalSyncButton As System.Windows.Forms.Button
    Friend WithEvents ResetCentralDatabaseButton As System.Windows.Forms.Button
    Friend WithEvents ResetClientDatabaseButton As System.Windows.Forms.Button
    Friend WithEvents TestRemoteConnectionButton As System.Windows.Forms.Button
    Friend WithEvents TestConcurrentLoadButton As System.Windows.Forms.Button
    Friend WithEvents ApplicationTabPage As System.Windows.Forms.TabPage

    Friend WithEvents BrandLabel As System.Windows.Forms.Label
    Friend WithEvents ForcedApplicationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ApplicationLabel As System.Windows.Forms.Label
    Friend WithEvents ForcedBrandTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SetBrandButton As System.Windows.Forms.Button
    Friend WithEvents ApplicationCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CurrentApplicationLabel As System.Windows.Forms.Label
    Friend WithEvents RemoteIpPortLabel As System.Windows.Forms.Label
    Friend WithEvents RemoteTokenLabel As System.Windows.Forms.Label
    Friend WithEvents RemoteTokenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CentralVersionButton As System.Windows.Forms.Button
    Friend WithEvents ClientVersionButton As System.Windows.Forms.Button
    Friend WithEvents TemplateTextBox As TextBox
    Friend WithEvents PublishTemplateButton As Button
    Friend WithEvents TestTerminalPublicationsButton As Button
End Class
