<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpecialDrawerConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label4 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBoxDb2Cash = New System.Windows.Forms.GroupBox()
        Me.Db2CashIP = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigCajonEspecial()
        Me.SmartTillGroup = New System.Windows.Forms.GroupBox()
        Me.SmartTill_ForzarCajaMasivaLabel = New System.Windows.Forms.Label()
        Me.ForceMassDepositCheck = New CapaUtil.TellaNoEditorCheck()
        Me.SmartTill_TestConexionLabel = New System.Windows.Forms.Label()
        Me.SmartTill_TestConexion = New CapaUtil.TellaNoEditorCheck()
        Me.SmartTill_IPport = New CapaUtil.TellaNoEditorNumerico()
        Me.SmartTill_IPaddress = New CapaUtil.TellaNoEditorTexto()
        Me.SmartTill_SerialPort = New CapaUtil.TellaNoEditorNumerico()
        Me.SmartTill_GestionarDeposito = New CapaUtil.TellaNoEditorCheck()
        Me.SmartTill_DiscrepanciaMinima = New CapaUtil.TellaNoEditorNumerico()
        Me.SmartTill_VerDiscrepancias = New CapaUtil.TellaNoEditorCheck()
        Me.SmartTill_ProgarmFolder = New CapaUtil.TellaNoEditorTexto()
        Me.SmartTill_DataFolder = New CapaUtil.TellaNoEditorTexto()
        Me.SmartTill_XML_Output_Folder = New CapaUtil.TellaNoEditorTexto()
        Me.SmartTill_STA_Folder = New CapaUtil.TellaNoEditorTexto()
        Me.SmartTill_DISreport_Folder = New CapaUtil.TellaNoEditorTexto()
        Me.SmartTill_TILL_Folder = New CapaUtil.TellaNoEditorTexto()
        Me.SmartTill__EPOS_xml_files = New CapaUtil.TellaNoEditorTexto()
        Me.SmartTill_ModoDemo = New CapaUtil.TellaNoEditorCheck()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TipoLabel = New System.Windows.Forms.Label()
        Me.Tipo = New CapaUtil.TellaNoEditorCombo()
        Me.ActivoLabel = New System.Windows.Forms.Label()
        Me.Activo = New CapaUtil.TellaNoEditorCheck()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TerminalLink = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.LblTerminal = New System.Windows.Forms.Label()
        Me.ConfigTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.TellaNoToolStrip1 = New CapaUtil.TellaNoToolStrip()
        Me.DrawerUtilitiesButton = New System.Windows.Forms.ToolStripButton()
        Label4 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBoxDb2Cash.SuspendLayout()
        CType(Me.Db2CashIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SmartTillGroup.SuspendLayout()
        CType(Me.SmartTill_IPport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmartTill_IPaddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmartTill_SerialPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmartTill_DiscrepanciaMinima, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmartTill_ProgarmFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmartTill_DataFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmartTill_XML_Output_Folder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmartTill_STA_Folder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmartTill_DISreport_Folder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmartTill_TILL_Folder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmartTill__EPOS_xml_files, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConfigTabs.SuspendLayout()
        Me.TellaNoToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TellaNoToolStrip1)
        Me.PanelPpal.Controls.Add(Me.ConfigTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(789, 608)
        Me.PanelPpal.Controls.SetChildIndex(Me.ConfigTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TellaNoToolStrip1, 0)
        '
        'SmartTill_XML_Output_FolderLabel
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(23, 200)
        Label4.Name = "SmartTill_XML_Output_FolderLabel"
        Label4.Size = New System.Drawing.Size(111, 15)
        Label4.TabIndex = 12
        Label4.Text = "XML Output Folder"
        '
        'SmartTill_STA_FolderLabel
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(23, 175)
        Label10.Name = "SmartTill_STA_FolderLabel"
        Label10.Size = New System.Drawing.Size(67, 15)
        Label10.TabIndex = 10
        Label10.Text = "STA Folder"
        '
        'SmartTill_DISreport_FolderLabel
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(23, 149)
        Label1.Name = "SmartTill_DISreport_FolderLabel"
        Label1.Size = New System.Drawing.Size(99, 15)
        Label1.TabIndex = 8
        Label1.Text = "DISreport Folder"
        '
        'SmartTill_TILL_FolderLabel
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(23, 123)
        Label2.Name = "SmartTill_TILL_FolderLabel"
        Label2.Size = New System.Drawing.Size(69, 15)
        Label2.TabIndex = 6
        Label2.Text = "TILL Folder"
        '
        'SmartTill__EPOS_xml_filesLabel
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(23, 97)
        Label3.Name = "SmartTill__EPOS_xml_filesLabel"
        Label3.Size = New System.Drawing.Size(90, 15)
        Label3.TabIndex = 4
        Label3.Text = "EPOS xml files"
        '
        'SmartTill_ModoDemoLabel
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(23, 23)
        Label5.Name = "SmartTill_ModoDemoLabel"
        Label5.Size = New System.Drawing.Size(74, 15)
        Label5.TabIndex = 2
        Label5.Text = "Modo Demo"
        '
        'Db2CashIPLabel1
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(21, 24)
        Label6.Name = "Db2CashIPLabel1"
        Label6.Size = New System.Drawing.Size(75, 15)
        Label6.TabIndex = 0
        Label6.Text = "Db2Cash IP:"
        '
        'SmartTill_IPportLabel
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(396, 303)
        Label7.Name = "SmartTill_IPportLabel"
        Label7.Size = New System.Drawing.Size(45, 15)
        Label7.TabIndex = 26
        Label7.Text = "IP Port"
        '
        'SmartTill_IPaddressLabel
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(23, 303)
        Label8.Name = "SmartTill_IPaddressLabel"
        Label8.Size = New System.Drawing.Size(69, 15)
        Label8.TabIndex = 24
        Label8.Text = "IP Address"
        '
        'SmartTill_SerialPortLabel
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(23, 275)
        Label9.Name = "SmartTill_SerialPortLabel"
        Label9.Size = New System.Drawing.Size(67, 15)
        Label9.TabIndex = 22
        Label9.Text = "Serial Port"
        '
        'SmartTill_GestionarDepositoLabel
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(260, 227)
        Label11.Name = "SmartTill_GestionarDepositoLabel"
        Label11.Size = New System.Drawing.Size(158, 15)
        Label11.TabIndex = 20
        Label11.Text = "Gestionar Depósito Masivo"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SmartTill_DiscrepanciaMinimaLabel
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(542, 227)
        Label12.Name = "SmartTill_DiscrepanciaMinimaLabel"
        Label12.Size = New System.Drawing.Size(74, 15)
        Label12.TabIndex = 18
        Label12.Text = "Valor Límite"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SmartTill_VerDiscrepanciasLabel
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(23, 227)
        Label13.Name = "SmartTill_VerDiscrepanciasLabel"
        Label13.Size = New System.Drawing.Size(111, 15)
        Label13.TabIndex = 16
        Label13.Text = "Ver Discrepancias"
        '
        'SmartTill_ProgarmFolderLabel
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(23, 48)
        Label14.Name = "SmartTill_ProgarmFolderLabel"
        Label14.Size = New System.Drawing.Size(95, 15)
        Label14.TabIndex = 14
        Label14.Text = "Progarm Folder"
        '
        'SmartTill_DataFolderLabel
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(23, 73)
        Label15.Name = "SmartTill_DataFolderLabel"
        Label15.Size = New System.Drawing.Size(71, 15)
        Label15.TabIndex = 13
        Label15.Text = "Data Folder"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBoxDb2Cash)
        Me.UltraTabPageControl1.Controls.Add(Me.SmartTillGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(764, 513)
        '
        'GroupBoxDb2Cash
        '
        Me.GroupBoxDb2Cash.BackColor = System.Drawing.Color.White
        Me.GroupBoxDb2Cash.Controls.Add(Me.Db2CashIP)
        Me.GroupBoxDb2Cash.Controls.Add(Label6)
        Me.GroupBoxDb2Cash.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDb2Cash.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxDb2Cash.Location = New System.Drawing.Point(15, 458)
        Me.GroupBoxDb2Cash.Name = "GroupBoxDb2Cash"
        Me.GroupBoxDb2Cash.Size = New System.Drawing.Size(735, 52)
        Me.GroupBoxDb2Cash.TabIndex = 6
        Me.GroupBoxDb2Cash.TabStop = False
        Me.GroupBoxDb2Cash.Text = "Db2Cash"
        '
        'Db2CashIP
        '
        Me.Db2CashIP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Db2CashIP", True))
        Me.Db2CashIP.Location = New System.Drawing.Point(102, 20)
        Me.Db2CashIP.Name = "Db2CashIP"
        Me.Db2CashIP.Size = New System.Drawing.Size(128, 22)
        Me.Db2CashIP.TabIndex = 1
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_CajonEspecial"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigCajonEspecial"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SmartTillGroup
        '
        Me.SmartTillGroup.BackColor = System.Drawing.Color.White
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_ForzarCajaMasivaLabel)
        Me.SmartTillGroup.Controls.Add(Me.ForceMassDepositCheck)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_TestConexionLabel)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_TestConexion)
        Me.SmartTillGroup.Controls.Add(Label7)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_IPport)
        Me.SmartTillGroup.Controls.Add(Label8)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_IPaddress)
        Me.SmartTillGroup.Controls.Add(Label9)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_SerialPort)
        Me.SmartTillGroup.Controls.Add(Label11)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_GestionarDeposito)
        Me.SmartTillGroup.Controls.Add(Label12)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_DiscrepanciaMinima)
        Me.SmartTillGroup.Controls.Add(Label13)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_VerDiscrepancias)
        Me.SmartTillGroup.Controls.Add(Label14)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_ProgarmFolder)
        Me.SmartTillGroup.Controls.Add(Label15)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_DataFolder)
        Me.SmartTillGroup.Controls.Add(Label4)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_XML_Output_Folder)
        Me.SmartTillGroup.Controls.Add(Label10)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_STA_Folder)
        Me.SmartTillGroup.Controls.Add(Label1)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_DISreport_Folder)
        Me.SmartTillGroup.Controls.Add(Label2)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_TILL_Folder)
        Me.SmartTillGroup.Controls.Add(Label3)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill__EPOS_xml_files)
        Me.SmartTillGroup.Controls.Add(Label5)
        Me.SmartTillGroup.Controls.Add(Me.SmartTill_ModoDemo)
        Me.SmartTillGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmartTillGroup.ForeColor = System.Drawing.Color.Black
        Me.SmartTillGroup.Location = New System.Drawing.Point(15, 110)
        Me.SmartTillGroup.Name = "GroupBoxSMARTtill"
        Me.SmartTillGroup.Size = New System.Drawing.Size(735, 346)
        Me.SmartTillGroup.TabIndex = 5
        Me.SmartTillGroup.TabStop = False
        Me.SmartTillGroup.Text = "SMARTtill"
        '
        'SmartTill_ForzarCajaMasivaLabel
        '
        Me.SmartTill_ForzarCajaMasivaLabel.AutoSize = True
        Me.SmartTill_ForzarCajaMasivaLabel.Location = New System.Drawing.Point(261, 249)
        Me.SmartTill_ForzarCajaMasivaLabel.Name = "SmartTill_ForzarCajaMasivaLabel"
        Me.SmartTill_ForzarCajaMasivaLabel.Size = New System.Drawing.Size(184, 15)
        Me.SmartTill_ForzarCajaMasivaLabel.TabIndex = 30
        Me.SmartTill_ForzarCajaMasivaLabel.Text = "Forzar Deposito Masivo en Caja"
        '
        'ForceMassDepositCheck
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ForceMassDepositCheck.Appearance = Appearance2
        Me.ForceMassDepositCheck.BackColor = System.Drawing.Color.Transparent
        Me.ForceMassDepositCheck.BitAsociado = CType(0, Byte)
        Me.ForceMassDepositCheck.BloquearEdicion = False
        Me.ForceMassDepositCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "SmartTill_ForzarDepositoCaja", True))
        Me.ForceMassDepositCheck.Location = New System.Drawing.Point(475, 246)
        Me.ForceMassDepositCheck.Name = "SmartTill_ForzarCajaMasiva"
        Me.ForceMassDepositCheck.Size = New System.Drawing.Size(22, 20)
        Me.ForceMassDepositCheck.TabIndex = 31
        '
        'SmartTill_TestConexionLabel
        '
        Me.SmartTill_TestConexionLabel.AutoSize = True
        Me.SmartTill_TestConexionLabel.Location = New System.Drawing.Point(23, 249)
        Me.SmartTill_TestConexionLabel.Name = "SmartTill_TestConexionLabel"
        Me.SmartTill_TestConexionLabel.Size = New System.Drawing.Size(87, 15)
        Me.SmartTill_TestConexionLabel.TabIndex = 28
        Me.SmartTill_TestConexionLabel.Text = "Test Conexión"
        '
        'SmartTill_TestConexion
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SmartTill_TestConexion.Appearance = Appearance1
        Me.SmartTill_TestConexion.BackColor = System.Drawing.Color.Transparent
        Me.SmartTill_TestConexion.BitAsociado = CType(0, Byte)
        Me.SmartTill_TestConexion.BloquearEdicion = False
        Me.SmartTill_TestConexion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "SmartTill_TestConexion", True))
        Me.SmartTill_TestConexion.Location = New System.Drawing.Point(177, 246)
        Me.SmartTill_TestConexion.Name = "SmartTill_TestConexion"
        Me.SmartTill_TestConexion.Size = New System.Drawing.Size(22, 20)
        Me.SmartTill_TestConexion.TabIndex = 29
        '
        'SmartTill_IPport
        '
        Me.SmartTill_IPport.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SmartTill_IPport", True))
        Me.SmartTill_IPport.Location = New System.Drawing.Point(466, 299)
        Me.SmartTill_IPport.Name = "SmartTill_IPport"
        Me.SmartTill_IPport.Size = New System.Drawing.Size(100, 22)
        Me.SmartTill_IPport.TabIndex = 27
        Me.SmartTill_IPport.Value = Nothing
        '
        'SmartTill_IPaddress
        '
        Me.SmartTill_IPaddress.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SmartTill_IPaddress", True))
        Me.SmartTill_IPaddress.Location = New System.Drawing.Point(177, 299)
        Me.SmartTill_IPaddress.Name = "SmartTill_IPaddress"
        Me.SmartTill_IPaddress.Size = New System.Drawing.Size(153, 22)
        Me.SmartTill_IPaddress.TabIndex = 25
        '
        'SmartTill_SerialPort
        '
        Me.SmartTill_SerialPort.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SmartTill_SerialPort", True))
        Me.SmartTill_SerialPort.Location = New System.Drawing.Point(177, 271)
        Me.SmartTill_SerialPort.Name = "SmartTill_SerialPort"
        Me.SmartTill_SerialPort.Size = New System.Drawing.Size(53, 22)
        Me.SmartTill_SerialPort.TabIndex = 23
        Me.SmartTill_SerialPort.Value = Nothing
        '
        'SmartTill_GestionarDeposito
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SmartTill_GestionarDeposito.Appearance = Appearance6
        Me.SmartTill_GestionarDeposito.BackColor = System.Drawing.Color.Transparent
        Me.SmartTill_GestionarDeposito.BitAsociado = CType(0, Byte)
        Me.SmartTill_GestionarDeposito.BloquearEdicion = False
        Me.SmartTill_GestionarDeposito.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "SmartTill_GestionarDeposito", True))
        Me.SmartTill_GestionarDeposito.Location = New System.Drawing.Point(475, 224)
        Me.SmartTill_GestionarDeposito.Name = "SmartTill_GestionarDeposito"
        Me.SmartTill_GestionarDeposito.Size = New System.Drawing.Size(18, 20)
        Me.SmartTill_GestionarDeposito.TabIndex = 21
        '
        'SmartTill_DiscrepanciaMinima
        '
        Me.SmartTill_DiscrepanciaMinima.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SmartTill_DiscrepanciaMinima", True))
        Me.SmartTill_DiscrepanciaMinima.Location = New System.Drawing.Point(620, 223)
        Me.SmartTill_DiscrepanciaMinima.Name = "SmartTill_DiscrepanciaMinima"
        Me.SmartTill_DiscrepanciaMinima.Size = New System.Drawing.Size(75, 22)
        Me.SmartTill_DiscrepanciaMinima.TabIndex = 19
        Me.SmartTill_DiscrepanciaMinima.Value = Nothing
        '
        'SmartTill_VerDiscrepancias
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SmartTill_VerDiscrepancias.Appearance = Appearance5
        Me.SmartTill_VerDiscrepancias.BackColor = System.Drawing.Color.Transparent
        Me.SmartTill_VerDiscrepancias.BitAsociado = CType(0, Byte)
        Me.SmartTill_VerDiscrepancias.BloquearEdicion = False
        Me.SmartTill_VerDiscrepancias.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "SmartTill_VerDiscrepancias", True))
        Me.SmartTill_VerDiscrepancias.Location = New System.Drawing.Point(177, 224)
        Me.SmartTill_VerDiscrepancias.Name = "SmartTill_VerDiscrepancias"
        Me.SmartTill_VerDiscrepancias.Size = New System.Drawing.Size(22, 20)
        Me.SmartTill_VerDiscrepancias.TabIndex = 17
        '
        'SmartTill_ProgarmFolder
        '
        Me.SmartTill_ProgarmFolder.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SmartTill_ProgarmFolder", True))
        Me.SmartTill_ProgarmFolder.Location = New System.Drawing.Point(176, 44)
        Me.SmartTill_ProgarmFolder.Name = "SmartTill_ProgarmFolder"
        Me.SmartTill_ProgarmFolder.Size = New System.Drawing.Size(519, 22)
        Me.SmartTill_ProgarmFolder.TabIndex = 15
        '
        'SmartTill_DataFolder
        '
        Me.SmartTill_DataFolder.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SmartTill_DataFolder", True))
        Me.SmartTill_DataFolder.Location = New System.Drawing.Point(176, 69)
        Me.SmartTill_DataFolder.Name = "SmartTill_DataFolder"
        Me.SmartTill_DataFolder.Size = New System.Drawing.Size(519, 22)
        Me.SmartTill_DataFolder.TabIndex = 14
        '
        'SmartTill_XML_Output_Folder
        '
        Me.SmartTill_XML_Output_Folder.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SmartTill_XML_Output_Folder", True))
        Me.SmartTill_XML_Output_Folder.Location = New System.Drawing.Point(176, 197)
        Me.SmartTill_XML_Output_Folder.Name = "SmartTill_XML_Output_Folder"
        Me.SmartTill_XML_Output_Folder.Size = New System.Drawing.Size(519, 22)
        Me.SmartTill_XML_Output_Folder.TabIndex = 13
        '
        'SmartTill_STA_Folder
        '
        Me.SmartTill_STA_Folder.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SmartTill_STA_Folder", True))
        Me.SmartTill_STA_Folder.Location = New System.Drawing.Point(176, 172)
        Me.SmartTill_STA_Folder.Name = "SmartTill_STA_Folder"
        Me.SmartTill_STA_Folder.Size = New System.Drawing.Size(519, 22)
        Me.SmartTill_STA_Folder.TabIndex = 11
        '
        'SmartTill_DISreport_Folder
        '
        Me.SmartTill_DISreport_Folder.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SmartTill_DISreport_Folder", True))
        Me.SmartTill_DISreport_Folder.Location = New System.Drawing.Point(176, 146)
        Me.SmartTill_DISreport_Folder.Name = "SmartTill_DISreport_Folder"
        Me.SmartTill_DISreport_Folder.Size = New System.Drawing.Size(519, 22)
        Me.SmartTill_DISreport_Folder.TabIndex = 9
        '
        'SmartTill_TILL_Folder
        '
        Me.SmartTill_TILL_Folder.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SmartTill_TILL_Folder", True))
        Me.SmartTill_TILL_Folder.Location = New System.Drawing.Point(176, 120)
        Me.SmartTill_TILL_Folder.Name = "SmartTill_TILL_Folder"
        Me.SmartTill_TILL_Folder.Size = New System.Drawing.Size(519, 22)
        Me.SmartTill_TILL_Folder.TabIndex = 7
        '
        'SmartTill__EPOS_xml_files
        '
        Me.SmartTill__EPOS_xml_files.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SmartTill__EPOS_xml_files", True))
        Me.SmartTill__EPOS_xml_files.Location = New System.Drawing.Point(176, 94)
        Me.SmartTill__EPOS_xml_files.Name = "SmartTill__EPOS_xml_files"
        Me.SmartTill__EPOS_xml_files.Size = New System.Drawing.Size(519, 22)
        Me.SmartTill__EPOS_xml_files.TabIndex = 5
        '
        'SmartTill_ModoDemo
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SmartTill_ModoDemo.Appearance = Appearance4
        Me.SmartTill_ModoDemo.BackColor = System.Drawing.Color.Transparent
        Me.SmartTill_ModoDemo.BitAsociado = CType(0, Byte)
        Me.SmartTill_ModoDemo.BloquearEdicion = False
        Me.SmartTill_ModoDemo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "SmartTill_ModoDemo", True))
        Me.SmartTill_ModoDemo.Location = New System.Drawing.Point(175, 21)
        Me.SmartTill_ModoDemo.Name = "SmartTill_ModoDemo"
        Me.SmartTill_ModoDemo.Size = New System.Drawing.Size(23, 18)
        Me.SmartTill_ModoDemo.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.TipoLabel)
        Me.GroupBox3.Controls.Add(Me.Tipo)
        Me.GroupBox3.Controls.Add(Me.ActivoLabel)
        Me.GroupBox3.Controls.Add(Me.Activo)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox3.Location = New System.Drawing.Point(13, 53)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(738, 56)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Parámetros generales"
        '
        'TipoLabel
        '
        Me.TipoLabel.AutoSize = True
        Me.TipoLabel.ForeColor = System.Drawing.Color.Black
        Me.TipoLabel.Location = New System.Drawing.Point(177, 26)
        Me.TipoLabel.Name = "TipoLabel"
        Me.TipoLabel.Size = New System.Drawing.Size(69, 15)
        Me.TipoLabel.TabIndex = 4
        Me.TipoLabel.Text = "Dispositivo"
        '
        'Tipo
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.Tipo.Appearance = Appearance3
        Me.Tipo.BackColor = System.Drawing.Color.White
        Me.Tipo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Tipo", True))
        Me.Tipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Tipo.Location = New System.Drawing.Point(317, 23)
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Size = New System.Drawing.Size(312, 21)
        Me.Tipo.TabIndex = 3
        '
        'ActivoLabel
        '
        Me.ActivoLabel.AutoSize = True
        Me.ActivoLabel.ForeColor = System.Drawing.Color.Black
        Me.ActivoLabel.Location = New System.Drawing.Point(19, 26)
        Me.ActivoLabel.Name = "ActivoLabel"
        Me.ActivoLabel.Size = New System.Drawing.Size(42, 15)
        Me.ActivoLabel.TabIndex = 0
        Me.ActivoLabel.Text = "Activo"
        '
        'Activo
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Activo.Appearance = Appearance7
        Me.Activo.BackColor = System.Drawing.Color.Transparent
        Me.Activo.BitAsociado = CType(0, Byte)
        Me.Activo.BloquearEdicion = False
        Me.Activo.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfigBindingSource, "Activo", True))
        Me.Activo.Location = New System.Drawing.Point(69, 23)
        Me.Activo.Name = "Activo"
        Me.Activo.Size = New System.Drawing.Size(28, 20)
        Me.Activo.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.TerminalLink)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.Terminal)
        Me.GroupBox1.Controls.Add(Me.LblTerminal)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(738, 47)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'TerminalLink
        '
        Me.TerminalLink.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLink.Cfg01_ControlEnlace = Nothing
        Me.TerminalLink.cfg02_TablaLectura = Nothing
        Me.TerminalLink.cfg03_ColumnaLectura = Nothing
        Me.TerminalLink.cfg04_ColumnaMostrar = Nothing
        Me.TerminalLink.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLink.Location = New System.Drawing.Point(251, 16)
        Me.TerminalLink.Name = "LAsociadoTerminal"
        Me.TerminalLink.Size = New System.Drawing.Size(395, 21)
        Me.TerminalLink.TabIndex = 82
        Me.TerminalLink.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalLink.UseMnemonic = False
        '
        'BuscarTerminal
        '
        Me.BuscarTerminal.CausesValidation = False
        Me.BuscarTerminal.Cfg01_ControlEnlace = Nothing
        Me.BuscarTerminal.Cfg02_TablaSQL = Nothing
        Me.BuscarTerminal.Cfg03_ColumnasSQL = "*"
        Me.BuscarTerminal.Cfg04_WhereSQL = ""
        Me.BuscarTerminal.Cfg05_OrderBySQL = ""
        Me.BuscarTerminal.Cfg06_Enlazado_A_Clave = False
        Me.BuscarTerminal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTerminal.Location = New System.Drawing.Point(210, 16)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 21)
        Me.BuscarTerminal.TabIndex = 80
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'Terminal
        '
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal", True))
        Me.Terminal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Terminal.Location = New System.Drawing.Point(128, 16)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(80, 21)
        Me.Terminal.TabIndex = 0
        Me.Terminal.Value = Nothing
        '
        'LblTerminal
        '
        Me.LblTerminal.AutoSize = True
        Me.LblTerminal.BackColor = System.Drawing.Color.Transparent
        Me.LblTerminal.Location = New System.Drawing.Point(10, 20)
        Me.LblTerminal.Name = "LblTerminal"
        Me.LblTerminal.Size = New System.Drawing.Size(104, 15)
        Me.LblTerminal.TabIndex = 0
        Me.LblTerminal.Text = "Número Terminal"
        '
        'ConfigTabs
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Me.ConfigTabs.ActiveTabAppearance = Appearance8
        Me.ConfigTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance9.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ConfigTabs.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ConfigTabs.ClientAreaAppearance = Appearance10
        Me.ConfigTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.ConfigTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.ConfigTabs.Location = New System.Drawing.Point(10, 42)
        Me.ConfigTabs.Name = "TellaNoPestanya1"
        Me.ConfigTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.ConfigTabs.Size = New System.Drawing.Size(768, 539)
        Me.ConfigTabs.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.ConfigTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.ConfigTabs.TabStop = False
        Me.ConfigTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(764, 513)
        '
        'TellaNoToolStrip1
        '
        Me.TellaNoToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TellaNoToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TellaNoToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TellaNoToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DrawerUtilitiesButton})
        Me.TellaNoToolStrip1.Location = New System.Drawing.Point(0, 583)
        Me.TellaNoToolStrip1.Name = "TellaNoToolStrip1"
        Me.TellaNoToolStrip1.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Azul
        Me.TellaNoToolStrip1.Size = New System.Drawing.Size(789, 25)
        Me.TellaNoToolStrip1.TabIndex = 33
        Me.TellaNoToolStrip1.Text = "TellaNoToolStrip1"
        '
        'DrawerUtilitiesButton
        '
        Me.DrawerUtilitiesButton.Image = My.Resources.Resources.Image46
        Me.DrawerUtilitiesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DrawerUtilitiesButton.Name = "cmdUtilidadesCajon"
        Me.DrawerUtilitiesButton.Size = New System.Drawing.Size(113, 22)
        Me.DrawerUtilitiesButton.Text = "Utilidades Cajón"
        '
        'SpecialDrawerConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(789, 608)
        Me.Name = "FormConfigCajonEspecial"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBoxDb2Cash.ResumeLayout(False)
        Me.GroupBoxDb2Cash.PerformLayout()
        CType(Me.Db2CashIP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SmartTillGroup.ResumeLayout(False)
        Me.SmartTillGroup.PerformLayout()
        CType(Me.SmartTill_IPport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmartTill_IPaddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmartTill_SerialPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmartTill_DiscrepanciaMinima, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmartTill_ProgarmFolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmartTill_DataFolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmartTill_XML_Output_Folder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmartTill_STA_Folder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmartTill_DISreport_Folder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmartTill_TILL_Folder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmartTill__EPOS_xml_files, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConfigTabs.ResumeLayout(False)
        Me.TellaNoToolStrip1.ResumeLayout(False)
        Me.TellaNoToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConfigTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TerminalLink As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblTerminal As System.Windows.Forms.Label
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigCajonEspecial
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Tipo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Activo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TipoLabel As System.Windows.Forms.Label
    Friend WithEvents ActivoLabel As System.Windows.Forms.Label
    Friend WithEvents SmartTillGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxDb2Cash As System.Windows.Forms.GroupBox
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SmartTill_XML_Output_Folder As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SmartTill_STA_Folder As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SmartTill_DISreport_Folder As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SmartTill_TILL_Folder As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SmartTill__EPOS_xml_files As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SmartTill_ModoDemo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Db2CashIP As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SmartTill_VerDiscrepancias As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SmartTill_ProgarmFolder As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SmartTill_DataFolder As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SmartTill_DiscrepanciaMinima As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SmartTill_GestionarDeposito As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SmartTill_IPport As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SmartTill_IPaddress As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SmartTill_SerialPort As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TellaNoToolStrip1 As CapaUtil.TellaNoToolStrip
    Friend WithEvents DrawerUtilitiesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ForceMassDepositCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SmartTill_TestConexion As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SmartTill_ForzarCajaMasivaLabel As System.Windows.Forms.Label
    Friend WithEvents SmartTill_TestConexionLabel As System.Windows.Forms.Label
End Class
