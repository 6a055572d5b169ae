<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CashDrawerConfigForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Infinity_Events_PortLabel, Infinity_Events_IPLabel, Infinity_FCC_IPLabel, CashGuardLoginLabel, CashGuardPasswordLabel, Label4, Label6, Label7, Label8, Label10, Label12, Label15, Label14, Label18, Label20 As System.Windows.Forms.Label
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Config_CajonAutomatico_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ValorMoneda")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripMoneda")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FondoCaja")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlarmaMinimo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlarmaMaximo")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Deshabilitar")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CantidadFondoCaja = New CapaUtil.TellaNoEditorNumerico()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CashDrawerDataSet = New CapaDatos.DsConfigCajonAutomatico()
        Me.PriorizarCantidadFondoCaja = New CapaUtil.TellaNoEditorCheck()
        Me.TotalFundDescriptionLabel = New System.Windows.Forms.Label()
        Me.CashDrawerGrid = New CapaUtil.TellaNoGrid()
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TotalFundLabel = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblLimitarTransfPago = New System.Windows.Forms.Label()
        Me.TransferLimitCheck = New CapaUtil.TellaNoEditorCheck()
        Me.lblLimiteAntirroboCambio = New System.Windows.Forms.Label()
        Me.LimiteAntirroboCambio = New CapaUtil.TellaNoEditorNumerico()
        Me.lblLimiteAntirroboPago = New System.Windows.Forms.Label()
        Me.LimiteAntirroboPago = New CapaUtil.TellaNoEditorNumerico()
        Me.SeleccionarPagoLabel = New System.Windows.Forms.Label()
        Me.ConSeleccionPago = New CapaUtil.TellaNoEditorCheck()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ModoCobro = New CapaUtil.TellaNoEditorCombo()
        Me.PaymentFormMaintButton = New CapaUtil.TellaNoBotonMto()
        Me.PaymentFormSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.PaymentFormLinkedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.WarningLabel = New System.Windows.Forms.Label()
        Me.TipoLabel = New System.Windows.Forms.Label()
        Me.Tipo = New CapaUtil.TellaNoEditorCombo()
        Me.FP_ManualLabel = New System.Windows.Forms.Label()
        Me.FP_Manual = New CapaUtil.TellaNoEditorNumerico()
        Me.ActivoLabel = New System.Windows.Forms.Label()
        Me.Activo = New CapaUtil.TellaNoEditorCheck()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TerminalLinkedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.LblTerminal = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ImaCashGroup = New System.Windows.Forms.GroupBox()
        Me.btnImaCashDirectorio = New CapaUtil.TellaNoBotonClick()
        Me.ImaCashDirectorio = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBoxCashPhenix = New System.Windows.Forms.GroupBox()
        Me.CashPhenixPath = New CapaUtil.TellaNoEditorTexto()
        Me.CashPhenixPathButton = New CapaUtil.TellaNoBotonClick()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CashPhenixIP = New CapaUtil.TellaNoEditorTexto()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CashPhenixPort = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBoxPayDesk = New System.Windows.Forms.GroupBox()
        Me.PayDeskPassword = New CapaUtil.TellaNoEditorTexto()
        Me.PayDeskCertificado = New CapaUtil.TellaNoEditorTexto()
        Me.PayDeskCertificateButton = New CapaUtil.TellaNoBotonClick()
        Me.lblPayDeskCertificado = New System.Windows.Forms.Label()
        Me.PayDeskIP = New CapaUtil.TellaNoEditorTexto()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PayDeskPort = New CapaUtil.TellaNoEditorNumerico()
        Me.SafePayGroup = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SafePayLog = New CapaUtil.TellaNoEditorCheck()
        Me.SafePayIP = New CapaUtil.TellaNoEditorTexto()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SafePayPort = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBoxCashKeeperV2 = New System.Windows.Forms.GroupBox()
        Me.CK2_Port1 = New CapaUtil.TellaNoEditorNumerico()
        Me.CK2_Port2 = New CapaUtil.TellaNoEditorNumerico()
        Me.CK2_IP = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBoxCConnector = New System.Windows.Forms.GroupBox()
        Me.CConnectorPath = New CapaUtil.TellaNoEditorTexto()
        Me.CConnectorPathButton = New CapaUtil.TellaNoBotonClick()
        Me.lblCConnectorPath = New System.Windows.Forms.Label()
        Me.CConnectorIP = New CapaUtil.TellaNoEditorTexto()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CConnectorPort = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBoxInfinity = New System.Windows.Forms.GroupBox()
        Me.Infinity_Events_Port = New CapaUtil.TellaNoEditorNumerico()
        Me.Infinity_Events_IP = New CapaUtil.TellaNoEditorTexto()
        Me.Infinity_FCC_IP = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBoxCashGuard = New System.Windows.Forms.GroupBox()
        Me.CashGuardLogin = New CapaUtil.TellaNoEditorTexto()
        Me.CashGuardPassword = New CapaUtil.TellaNoEditorTexto()
        Me.CashGuardPortLabel = New System.Windows.Forms.Label()
        Me.CashGuardPort = New CapaUtil.TellaNoEditorNumerico()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.CashKeeperV1Group = New System.Windows.Forms.GroupBox()
        Me.CashKeeperAutoDetectButton = New CapaUtil.TellaNoBotonClick()
        Me.CK_PortPLabel = New System.Windows.Forms.Label()
        Me.CK_PortP = New CapaUtil.TellaNoEditorNumerico()
        Me.CK_PortHLabel = New System.Windows.Forms.Label()
        Me.CK_PortH = New CapaUtil.TellaNoEditorNumerico()
        Me.CK_PortDLabel = New System.Windows.Forms.Label()
        Me.CK_PortD = New CapaUtil.TellaNoEditorNumerico()
        Me.CK_PortBLabel = New System.Windows.Forms.Label()
        Me.CK_PortB = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBoxAzkoyenPosForNet = New System.Windows.Forms.GroupBox()
        Me.PFN_Identificador = New CapaUtil.TellaNoEditorTexto()
        Me.AzkoyenSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.PFN_IdentificadorLabel = New System.Windows.Forms.Label()
        Me.GroupBoxBipProcess = New System.Windows.Forms.GroupBox()
        Me.BipProcessPath = New CapaUtil.TellaNoEditorTexto()
        Me.BipProcessPathButton = New CapaUtil.TellaNoBotonClick()
        Me.lblBipProcessPath = New System.Windows.Forms.Label()
        Me.BipProcessIP = New CapaUtil.TellaNoEditorTexto()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.BipProcessPort = New CapaUtil.TellaNoEditorNumerico()
        Me.VisualizationTab = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CopySecondScreenTemplateButton = New CapaUtil.TellaNoBotonClick()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.MostrarEnSegundaPantallaLin2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.MostrarEnSegundaPantallaLin1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.MostrarEnSegundaPantalla = New CapaUtil.TellaNoEditorCheck()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CopyDisplayTemplateButton = New CapaUtil.TellaNoBotonClick()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.MostrarEnVisorLin2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.MostrarEnVisorLin1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.MostrarEnVisor = New CapaUtil.TellaNoEditorCheck()
        Me.DeviceTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.TellaNoToolStrip1 = New CapaUtil.TellaNoToolStrip()
        Me.UtilitiesButton = New System.Windows.Forms.ToolStripButton()
        Me.ConfigFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.DirectoryDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.CashCubeGroup = New System.Windows.Forms.GroupBox()
        Me.CashCubeIP = New CapaUtil.TellaNoEditorTexto()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CashCubePort = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBoxProsegur = New System.Windows.Forms.GroupBox()
        Me.ProsegurUser = New CapaUtil.TellaNoEditorTexto()
        Me.ProsegurPassword = New CapaUtil.TellaNoEditorTexto()
        Me.ProsegurIP = New CapaUtil.TellaNoEditorTexto()
        Infinity_Events_PortLabel = New System.Windows.Forms.Label()
        Infinity_Events_IPLabel = New System.Windows.Forms.Label()
        Infinity_FCC_IPLabel = New System.Windows.Forms.Label()
        CashGuardLoginLabel = New System.Windows.Forms.Label()
        CashGuardPasswordLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label24 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label25 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label26 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.CantidadFondoCaja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashDrawerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashDrawerGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.LimiteAntirroboCambio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimiteAntirroboPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModoCobro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FP_Manual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.ImaCashGroup.SuspendLayout()
        CType(Me.ImaCashDirectorio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCashPhenix.SuspendLayout()
        CType(Me.CashPhenixPath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashPhenixIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashPhenixPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPayDesk.SuspendLayout()
        CType(Me.PayDeskPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayDeskCertificado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayDeskIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayDeskPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SafePayGroup.SuspendLayout()
        CType(Me.SafePayIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SafePayPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCashKeeperV2.SuspendLayout()
        CType(Me.CK2_Port1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CK2_Port2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CK2_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCConnector.SuspendLayout()
        CType(Me.CConnectorPath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CConnectorIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CConnectorPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxInfinity.SuspendLayout()
        CType(Me.Infinity_Events_Port, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Infinity_Events_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Infinity_FCC_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCashGuard.SuspendLayout()
        CType(Me.CashGuardLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashGuardPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashGuardPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.CashKeeperV1Group.SuspendLayout()
        CType(Me.CK_PortP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CK_PortH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CK_PortD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CK_PortB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAzkoyenPosForNet.SuspendLayout()
        CType(Me.PFN_Identificador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxBipProcess.SuspendLayout()
        CType(Me.BipProcessPath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BipProcessIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BipProcessPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VisualizationTab.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.MostrarEnSegundaPantallaLin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MostrarEnSegundaPantallaLin1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.MostrarEnVisorLin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MostrarEnVisorLin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviceTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DeviceTabs.SuspendLayout()
        Me.TellaNoToolStrip1.SuspendLayout()
        Me.CashCubeGroup.SuspendLayout()
        CType(Me.CashCubeIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashCubePort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxProsegur.SuspendLayout()
        CType(Me.ProsegurUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProsegurPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProsegurIP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TellaNoToolStrip1)
        Me.PanelPpal.Controls.Add(Me.DeviceTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(789, 702)
        Me.PanelPpal.Controls.SetChildIndex(Me.DeviceTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TellaNoToolStrip1, 0)
        '
        'Infinity_Events_PortLabel
        '
        Infinity_Events_PortLabel.AutoSize = True
        Infinity_Events_PortLabel.ForeColor = System.Drawing.Color.Black
        Infinity_Events_PortLabel.Location = New System.Drawing.Point(399, 23)
        Infinity_Events_PortLabel.Name = "Infinity_Events_PortLabel"
        Infinity_Events_PortLabel.Size = New System.Drawing.Size(72, 15)
        Infinity_Events_PortLabel.TabIndex = 4
        Infinity_Events_PortLabel.Text = "Events Port"
        '
        'Infinity_Events_IPLabel
        '
        Infinity_Events_IPLabel.AutoSize = True
        Infinity_Events_IPLabel.ForeColor = System.Drawing.Color.Black
        Infinity_Events_IPLabel.Location = New System.Drawing.Point(192, 23)
        Infinity_Events_IPLabel.Name = "Infinity_Events_IPLabel"
        Infinity_Events_IPLabel.Size = New System.Drawing.Size(59, 15)
        Infinity_Events_IPLabel.TabIndex = 2
        Infinity_Events_IPLabel.Text = "Events IP"
        '
        'Infinity_FCC_IPLabel
        '
        Infinity_FCC_IPLabel.AutoSize = True
        Infinity_FCC_IPLabel.ForeColor = System.Drawing.Color.Black
        Infinity_FCC_IPLabel.Location = New System.Drawing.Point(13, 23)
        Infinity_FCC_IPLabel.Name = "Infinity_FCC_IPLabel"
        Infinity_FCC_IPLabel.Size = New System.Drawing.Size(43, 15)
        Infinity_FCC_IPLabel.TabIndex = 0
        Infinity_FCC_IPLabel.Text = "FCC IP"
        '
        'CashGuardLoginLabel
        '
        CashGuardLoginLabel.AutoSize = True
        CashGuardLoginLabel.ForeColor = System.Drawing.Color.Black
        CashGuardLoginLabel.Location = New System.Drawing.Point(201, 26)
        CashGuardLoginLabel.Name = "CashGuardLoginLabel"
        CashGuardLoginLabel.Size = New System.Drawing.Size(38, 15)
        CashGuardLoginLabel.TabIndex = 4
        CashGuardLoginLabel.Text = "Login"
        '
        'CashGuardPasswordLabel
        '
        CashGuardPasswordLabel.AutoSize = True
        CashGuardPasswordLabel.ForeColor = System.Drawing.Color.Black
        CashGuardPasswordLabel.Location = New System.Drawing.Point(409, 26)
        CashGuardPasswordLabel.Name = "CashGuardPasswordLabel"
        CashGuardPasswordLabel.Size = New System.Drawing.Size(65, 15)
        CashGuardPasswordLabel.TabIndex = 2
        CashGuardPasswordLabel.Text = "Password"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(13, 24)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(18, 15)
        Label4.TabIndex = 8
        Label4.Text = "IP"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(419, 25)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(41, 15)
        Label6.TabIndex = 4
        Label6.Text = "Port 2"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.ForeColor = System.Drawing.Color.Black
        Label7.Location = New System.Drawing.Point(211, 25)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(41, 15)
        Label7.TabIndex = 2
        Label7.Text = "Port 1"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(13, 25)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(18, 15)
        Label8.TabIndex = 0
        Label8.Text = "IP"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.ForeColor = System.Drawing.Color.Black
        Label10.Location = New System.Drawing.Point(13, 26)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(18, 15)
        Label10.TabIndex = 8
        Label10.Text = "IP"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.ForeColor = System.Drawing.Color.Black
        Label12.Location = New System.Drawing.Point(13, 26)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(18, 15)
        Label12.TabIndex = 8
        Label12.Text = "IP"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.ForeColor = System.Drawing.Color.Black
        Label15.Location = New System.Drawing.Point(13, 26)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(18, 15)
        Label15.TabIndex = 8
        Label15.Text = "IP"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.ForeColor = System.Drawing.Color.Black
        Label14.Location = New System.Drawing.Point(13, 74)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(65, 15)
        Label14.TabIndex = 96
        Label14.Text = "Password"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.ForeColor = System.Drawing.Color.Black
        Label18.Location = New System.Drawing.Point(13, 24)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(18, 15)
        Label18.TabIndex = 8
        Label18.Text = "IP"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.ForeColor = System.Drawing.Color.Black
        Label20.Location = New System.Drawing.Point(13, 26)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(63, 15)
        Label20.TabIndex = 8
        Label20.Text = "Directorio"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Label23)
        Me.UltraTabPageControl1.Controls.Add(Me.CantidadFondoCaja)
        Me.UltraTabPageControl1.Controls.Add(Me.PriorizarCantidadFondoCaja)
        Me.UltraTabPageControl1.Controls.Add(Me.TotalFundDescriptionLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.CashDrawerGrid)
        Me.UltraTabPageControl1.Controls.Add(Me.TotalFundLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(764, 599)
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(508, 575)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(139, 15)
        Me.Label23.TabIndex = 439
        Me.Label23.Text = "Cantidad Fondo de Caja"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CantidadFondoCaja
        '
        Me.CantidadFondoCaja.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CantidadFondoCaja", True))
        Me.CantidadFondoCaja.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CantidadFondoCaja.Location = New System.Drawing.Point(653, 571)
        Me.CantidadFondoCaja.Name = "CantidadFondoCaja"
        Me.CantidadFondoCaja.Size = New System.Drawing.Size(98, 21)
        Me.CantidadFondoCaja.TabIndex = 438
        Me.CantidadFondoCaja.Value = Nothing
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_CajonAutomatico"
        Me.ConfigBindingSource.DataSource = Me.CashDrawerDataSet
        '
        'CashDrawerDataSet
        '
        Me.CashDrawerDataSet.DataSetName = "DsConfigCajonAutomatico"
        Me.CashDrawerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PriorizarCantidadFondoCaja
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.PriorizarCantidadFondoCaja.Appearance = Appearance1
        Me.PriorizarCantidadFondoCaja.BackColor = System.Drawing.Color.Transparent
        Me.PriorizarCantidadFondoCaja.BitAsociado = 0
        Me.PriorizarCantidadFondoCaja.BloquearEdicion = False
        Me.PriorizarCantidadFondoCaja.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PriorizarCantidadFondoCaja.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "PriorizarCantidadFondoCaja", True))
        Me.PriorizarCantidadFondoCaja.Location = New System.Drawing.Point(252, 573)
        Me.PriorizarCantidadFondoCaja.Name = "PriorizarCantidadFondoCaja"
        Me.PriorizarCantidadFondoCaja.Size = New System.Drawing.Size(232, 19)
        Me.PriorizarCantidadFondoCaja.TabIndex = 421
        Me.PriorizarCantidadFondoCaja.Text = "Priorizar cantidad de fondo de caja"
        '
        'TotalFundDescriptionLabel
        '
        Me.TotalFundDescriptionLabel.AutoSize = True
        Me.TotalFundDescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalFundDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalFundDescriptionLabel.ForeColor = System.Drawing.Color.Black
        Me.TotalFundDescriptionLabel.Location = New System.Drawing.Point(109, 575)
        Me.TotalFundDescriptionLabel.Name = "lblTotalFondoCajaDescrip"
        Me.TotalFundDescriptionLabel.Size = New System.Drawing.Size(109, 15)
        Me.TotalFundDescriptionLabel.TabIndex = 34
        Me.TotalFundDescriptionLabel.Text = "Total Uds Iniciales"
        Me.TotalFundDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CashDrawerGrid
        '
        Me.CashDrawerGrid.ArribaAbajo = False
        Me.CashDrawerGrid.AsignarLayoutEdicion = True
        Me.CashDrawerGrid.AsignarLayoutLectura = False
        Me.CashDrawerGrid.BloquearEdicion = False
        Me.CashDrawerGrid.DataSource = Me.GridBindingSource
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CashDrawerGrid.DisplayLayout.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        Me.CashDrawerGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.CashDrawerGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.CashDrawerGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.CashDrawerGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.CashDrawerGrid.DisplayLayout.Override.FixedRowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.CashDrawerGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.CashDrawerGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CashDrawerGrid.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CashDrawerGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance11
        Me.CashDrawerGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.CashDrawerGrid.Location = New System.Drawing.Point(14, 237)
        Me.CashDrawerGrid.Name = "UG"
        Me.CashDrawerGrid.Size = New System.Drawing.Size(739, 328)
        Me.CashDrawerGrid.TabIndex = 0
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "Config_CajonAutomatico_Lineas"
        Me.GridBindingSource.DataSource = Me.CashDrawerDataSet
        '
        'TotalFundLabel
        '
        Me.TotalFundLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalFundLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalFundLabel.Location = New System.Drawing.Point(14, 572)
        Me.TotalFundLabel.Name = "lblTotalFondoCaja"
        Me.TotalFundLabel.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.TotalFundLabel.Size = New System.Drawing.Size(88, 21)
        Me.TotalFundLabel.TabIndex = 33
        Me.TotalFundLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.lblLimitarTransfPago)
        Me.GroupBox3.Controls.Add(Me.TransferLimitCheck)
        Me.GroupBox3.Controls.Add(Me.lblLimiteAntirroboCambio)
        Me.GroupBox3.Controls.Add(Me.LimiteAntirroboCambio)
        Me.GroupBox3.Controls.Add(Me.lblLimiteAntirroboPago)
        Me.GroupBox3.Controls.Add(Me.LimiteAntirroboPago)
        Me.GroupBox3.Controls.Add(Me.SeleccionarPagoLabel)
        Me.GroupBox3.Controls.Add(Me.ConSeleccionPago)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.ModoCobro)
        Me.GroupBox3.Controls.Add(Me.PaymentFormMaintButton)
        Me.GroupBox3.Controls.Add(Me.PaymentFormSearchButton)
        Me.GroupBox3.Controls.Add(Me.PaymentFormLinkedLabel)
        Me.GroupBox3.Controls.Add(Me.WarningLabel)
        Me.GroupBox3.Controls.Add(Me.TipoLabel)
        Me.GroupBox3.Controls.Add(Me.Tipo)
        Me.GroupBox3.Controls.Add(Me.FP_ManualLabel)
        Me.GroupBox3.Controls.Add(Me.FP_Manual)
        Me.GroupBox3.Controls.Add(Me.ActivoLabel)
        Me.GroupBox3.Controls.Add(Me.Activo)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox3.Location = New System.Drawing.Point(13, 50)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(738, 184)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Parámetros generales"
        '
        'lblLimitarTransfPago
        '
        Me.lblLimitarTransfPago.AutoSize = True
        Me.lblLimitarTransfPago.ForeColor = System.Drawing.Color.Black
        Me.lblLimitarTransfPago.Location = New System.Drawing.Point(522, 159)
        Me.lblLimitarTransfPago.Name = "lblLimitarTransfPago"
        Me.lblLimitarTransfPago.Size = New System.Drawing.Size(172, 15)
        Me.lblLimitarTransfPago.TabIndex = 440
        Me.lblLimitarTransfPago.Text = "Bloquear Transferencia Pago"
        '
        'TransferLimitCheck
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TransferLimitCheck.Appearance = Appearance12
        Me.TransferLimitCheck.BackColor = System.Drawing.Color.Transparent
        Me.TransferLimitCheck.BitAsociado = 0
        Me.TransferLimitCheck.BloquearEdicion = False
        Me.TransferLimitCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "BloquearTransfPago", True))
        Me.TransferLimitCheck.Location = New System.Drawing.Point(493, 156)
        Me.TransferLimitCheck.Name = "LimitarTransfPago"
        Me.TransferLimitCheck.Size = New System.Drawing.Size(28, 20)
        Me.TransferLimitCheck.TabIndex = 439
        '
        'lblLimiteAntirroboCambio
        '
        Me.lblLimiteAntirroboCambio.AutoSize = True
        Me.lblLimiteAntirroboCambio.ForeColor = System.Drawing.Color.Black
        Me.lblLimiteAntirroboCambio.Location = New System.Drawing.Point(241, 159)
        Me.lblLimiteAntirroboCambio.Name = "lblLimiteAntirroboCambio"
        Me.lblLimiteAntirroboCambio.Size = New System.Drawing.Size(88, 15)
        Me.lblLimiteAntirroboCambio.TabIndex = 437
        Me.lblLimiteAntirroboCambio.Text = "Límite Cambio"
        '
        'LimiteAntirroboCambio
        '
        Me.LimiteAntirroboCambio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "LimiteAntirroboCambio", True))
        Me.LimiteAntirroboCambio.Location = New System.Drawing.Point(394, 155)
        Me.LimiteAntirroboCambio.Name = "LimiteAntirroboCambio"
        Me.LimiteAntirroboCambio.Size = New System.Drawing.Size(69, 22)
        Me.LimiteAntirroboCambio.TabIndex = 438
        Me.LimiteAntirroboCambio.Value = Nothing
        '
        'lblLimiteAntirroboPago
        '
        Me.lblLimiteAntirroboPago.AutoSize = True
        Me.lblLimiteAntirroboPago.ForeColor = System.Drawing.Color.Black
        Me.lblLimiteAntirroboPago.Location = New System.Drawing.Point(18, 159)
        Me.lblLimiteAntirroboPago.Name = "lblLimiteAntirroboPago"
        Me.lblLimiteAntirroboPago.Size = New System.Drawing.Size(74, 15)
        Me.lblLimiteAntirroboPago.TabIndex = 435
        Me.lblLimiteAntirroboPago.Text = "Límite Pago"
        '
        'LimiteAntirroboPago
        '
        Me.LimiteAntirroboPago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "LimiteAntirroboPago", True))
        Me.LimiteAntirroboPago.Location = New System.Drawing.Point(159, 155)
        Me.LimiteAntirroboPago.Name = "LimiteAntirroboPago"
        Me.LimiteAntirroboPago.Size = New System.Drawing.Size(69, 22)
        Me.LimiteAntirroboPago.TabIndex = 436
        Me.LimiteAntirroboPago.Value = Nothing
        '
        'SeleccionarPagoLabel
        '
        Me.SeleccionarPagoLabel.AutoSize = True
        Me.SeleccionarPagoLabel.ForeColor = System.Drawing.Color.Black
        Me.SeleccionarPagoLabel.Location = New System.Drawing.Point(18, 109)
        Me.SeleccionarPagoLabel.Name = "SeleccionarPagoLabel"
        Me.SeleccionarPagoLabel.Size = New System.Drawing.Size(105, 15)
        Me.SeleccionarPagoLabel.TabIndex = 430
        Me.SeleccionarPagoLabel.Text = "Pago desglosado"
        '
        'ConSeleccionPago
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ConSeleccionPago.Appearance = Appearance13
        Me.ConSeleccionPago.BackColor = System.Drawing.Color.Transparent
        Me.ConSeleccionPago.BitAsociado = 0
        Me.ConSeleccionPago.BloquearEdicion = False
        Me.ConSeleccionPago.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ConSeleccionPago", True))
        Me.ConSeleccionPago.Location = New System.Drawing.Point(159, 107)
        Me.ConSeleccionPago.Name = "ConSeleccionPago"
        Me.ConSeleccionPago.Size = New System.Drawing.Size(28, 20)
        Me.ConSeleccionPago.TabIndex = 429
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(18, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 15)
        Me.Label1.TabIndex = 428
        Me.Label1.Text = "Modo Cobro"
        '
        'ModoCobro
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorDisabled = System.Drawing.Color.White
        Me.ModoCobro.Appearance = Appearance14
        Me.ModoCobro.BackColor = System.Drawing.Color.White
        Me.ModoCobro.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ModoCobro", True))
        Me.ModoCobro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ModoCobro.Location = New System.Drawing.Point(159, 84)
        Me.ModoCobro.Name = "ModoCobro"
        Me.ModoCobro.Size = New System.Drawing.Size(503, 21)
        Me.ModoCobro.TabIndex = 2
        '
        'PaymentFormMaintButton
        '
        Me.PaymentFormMaintButton.CausesValidation = False
        Me.PaymentFormMaintButton.Cfg01_ControlEnlace = Nothing
        Me.PaymentFormMaintButton.Cfg02_FormMto = Nothing
        Me.PaymentFormMaintButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentFormMaintButton.ForeColor = System.Drawing.Color.Black
        Me.PaymentFormMaintButton.Location = New System.Drawing.Point(263, 58)
        Me.PaymentFormMaintButton.Name = "MtoFp1"
        Me.PaymentFormMaintButton.Size = New System.Drawing.Size(35, 21)
        Me.PaymentFormMaintButton.TabIndex = 425
        Me.PaymentFormMaintButton.TabStop = False
        Me.PaymentFormMaintButton.Text = ">>"
        Me.PaymentFormMaintButton.UseVisualStyleBackColor = True
        '
        'PaymentFormSearchButton
        '
        Me.PaymentFormSearchButton.CausesValidation = False
        Me.PaymentFormSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PaymentFormSearchButton.Cfg02_TablaSQL = Nothing
        Me.PaymentFormSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PaymentFormSearchButton.Cfg04_WhereSQL = ""
        Me.PaymentFormSearchButton.Cfg05_OrderBySQL = ""
        Me.PaymentFormSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PaymentFormSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentFormSearchButton.ForeColor = System.Drawing.Color.Black
        Me.PaymentFormSearchButton.Location = New System.Drawing.Point(222, 58)
        Me.PaymentFormSearchButton.Name = "FPBuscar1"
        Me.PaymentFormSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.PaymentFormSearchButton.TabIndex = 424
        Me.PaymentFormSearchButton.TabStop = False
        Me.PaymentFormSearchButton.Text = "..."
        Me.PaymentFormSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PaymentFormSearchButton.UseVisualStyleBackColor = True
        '
        'PaymentFormLinkedLabel
        '
        Me.PaymentFormLinkedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentFormLinkedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentFormLinkedLabel.Cfg01_ControlEnlace = Nothing
        Me.PaymentFormLinkedLabel.cfg02_TablaLectura = Nothing
        Me.PaymentFormLinkedLabel.cfg03_ColumnaLectura = Nothing
        Me.PaymentFormLinkedLabel.cfg04_ColumnaMostrar = Nothing
        Me.PaymentFormLinkedLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentFormLinkedLabel.ForeColor = System.Drawing.Color.Black
        Me.PaymentFormLinkedLabel.Location = New System.Drawing.Point(304, 58)
        Me.PaymentFormLinkedLabel.Name = "ZlbFp1"
        Me.PaymentFormLinkedLabel.Size = New System.Drawing.Size(355, 21)
        Me.PaymentFormLinkedLabel.TabIndex = 423
        Me.PaymentFormLinkedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentFormLinkedLabel.UseMnemonic = False
        '
        'WarningLabel
        '
        Me.WarningLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.WarningLabel.Location = New System.Drawing.Point(101, 24)
        Me.WarningLabel.Name = "lblAvisoFP"
        Me.WarningLabel.Size = New System.Drawing.Size(623, 34)
        Me.WarningLabel.TabIndex = 6
        Me.WarningLabel.Text = "La forma de pago por defecto del cajón automático es la 1. Debe elegir otra forma de pago para los pagos manuales en efectivo."
        '
        'TipoLabel
        '
        Me.TipoLabel.AutoSize = True
        Me.TipoLabel.ForeColor = System.Drawing.Color.Black
        Me.TipoLabel.Location = New System.Drawing.Point(18, 131)
        Me.TipoLabel.Name = "TipoLabel"
        Me.TipoLabel.Size = New System.Drawing.Size(69, 15)
        Me.TipoLabel.TabIndex = 4
        Me.TipoLabel.Text = "Dispositivo"
        '
        'Tipo
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColorDisabled = System.Drawing.Color.White
        Me.Tipo.Appearance = Appearance15
        Me.Tipo.BackColor = System.Drawing.Color.White
        Me.Tipo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Tipo", True))
        Me.Tipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Tipo.Location = New System.Drawing.Point(159, 128)
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Size = New System.Drawing.Size(312, 21)
        Me.Tipo.TabIndex = 3
        '
        'FP_ManualLabel
        '
        Me.FP_ManualLabel.AutoSize = True
        Me.FP_ManualLabel.ForeColor = System.Drawing.Color.Black
        Me.FP_ManualLabel.Location = New System.Drawing.Point(18, 62)
        Me.FP_ManualLabel.Name = "FP_ManualLabel"
        Me.FP_ManualLabel.Size = New System.Drawing.Size(119, 15)
        Me.FP_ManualLabel.TabIndex = 2
        Me.FP_ManualLabel.Text = "Forma Pago Manual"
        '
        'FP_Manual
        '
        Me.FP_Manual.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "FP_Manual", True))
        Me.FP_Manual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FP_Manual.Location = New System.Drawing.Point(159, 58)
        Me.FP_Manual.Name = "FP_Manual"
        Me.FP_Manual.Size = New System.Drawing.Size(57, 21)
        Me.FP_Manual.TabIndex = 1
        Me.FP_Manual.Value = Nothing
        '
        'ActivoLabel
        '
        Me.ActivoLabel.AutoSize = True
        Me.ActivoLabel.ForeColor = System.Drawing.Color.Black
        Me.ActivoLabel.Location = New System.Drawing.Point(18, 31)
        Me.ActivoLabel.Name = "ActivoLabel"
        Me.ActivoLabel.Size = New System.Drawing.Size(42, 15)
        Me.ActivoLabel.TabIndex = 0
        Me.ActivoLabel.Text = "Activo"
        '
        'Activo
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Activo.Appearance = Appearance16
        Me.Activo.BackColor = System.Drawing.Color.Transparent
        Me.Activo.BitAsociado = 0
        Me.Activo.BloquearEdicion = False
        Me.Activo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Activo", True))
        Me.Activo.Location = New System.Drawing.Point(69, 31)
        Me.Activo.Name = "Activo"
        Me.Activo.Size = New System.Drawing.Size(28, 20)
        Me.Activo.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.TerminalLinkedLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.Terminal)
        Me.GroupBox1.Controls.Add(Me.LblTerminal)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(738, 47)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'TerminalLinkedLabel
        '
        Me.TerminalLinkedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLinkedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLinkedLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalLinkedLabel.cfg02_TablaLectura = Nothing
        Me.TerminalLinkedLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalLinkedLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalLinkedLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLinkedLabel.Location = New System.Drawing.Point(251, 16)
        Me.TerminalLinkedLabel.Name = "LAsociadoTerminal"
        Me.TerminalLinkedLabel.Size = New System.Drawing.Size(395, 21)
        Me.TerminalLinkedLabel.TabIndex = 82
        Me.TerminalLinkedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalLinkedLabel.UseMnemonic = False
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
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBoxProsegur)
        Me.UltraTabPageControl2.Controls.Add(Me.ImaCashGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBoxCashPhenix)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBoxPayDesk)
        Me.UltraTabPageControl2.Controls.Add(Me.SafePayGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBoxCashKeeperV2)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBoxCConnector)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBoxInfinity)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBoxCashGuard)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(764, 599)
        '
        'ImaCashGroup
        '
        Me.ImaCashGroup.BackColor = System.Drawing.Color.White
        Me.ImaCashGroup.Controls.Add(Me.btnImaCashDirectorio)
        Me.ImaCashGroup.Controls.Add(Label20)
        Me.ImaCashGroup.Controls.Add(Me.ImaCashDirectorio)
        Me.ImaCashGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImaCashGroup.ForeColor = System.Drawing.Color.Maroon
        Me.ImaCashGroup.Location = New System.Drawing.Point(12, 486)
        Me.ImaCashGroup.Name = "GroupBoxImaCash"
        Me.ImaCashGroup.Size = New System.Drawing.Size(726, 52)
        Me.ImaCashGroup.TabIndex = 435
        Me.ImaCashGroup.TabStop = False
        Me.ImaCashGroup.Text = "Cajón Automático ImaCash / CashLink"
        '
        'btnImaCashDirectorio
        '
        Me.btnImaCashDirectorio.CausesValidation = False
        Me.btnImaCashDirectorio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImaCashDirectorio.ForeColor = System.Drawing.Color.Black
        Me.btnImaCashDirectorio.Location = New System.Drawing.Point(601, 20)
        Me.btnImaCashDirectorio.Name = "btnImaCashDirectorio"
        Me.btnImaCashDirectorio.Size = New System.Drawing.Size(37, 25)
        Me.btnImaCashDirectorio.TabIndex = 95
        Me.btnImaCashDirectorio.TabStop = False
        Me.btnImaCashDirectorio.Text = "..."
        Me.btnImaCashDirectorio.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnImaCashDirectorio.UseVisualStyleBackColor = True
        '
        'ImaCashDirectorio
        '
        Me.ImaCashDirectorio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ImaCashDirectorio", True))
        Me.ImaCashDirectorio.Location = New System.Drawing.Point(84, 22)
        Me.ImaCashDirectorio.Name = "ImaCashDirectorio"
        Me.ImaCashDirectorio.Size = New System.Drawing.Size(511, 22)
        Me.ImaCashDirectorio.TabIndex = 9
        '
        'GroupBoxCashPhenix
        '
        Me.GroupBoxCashPhenix.BackColor = System.Drawing.Color.White
        Me.GroupBoxCashPhenix.Controls.Add(Me.CashPhenixPath)
        Me.GroupBoxCashPhenix.Controls.Add(Me.CashPhenixPathButton)
        Me.GroupBoxCashPhenix.Controls.Add(Me.Label17)
        Me.GroupBoxCashPhenix.Controls.Add(Label18)
        Me.GroupBoxCashPhenix.Controls.Add(Me.CashPhenixIP)
        Me.GroupBoxCashPhenix.Controls.Add(Me.Label19)
        Me.GroupBoxCashPhenix.Controls.Add(Me.CashPhenixPort)
        Me.GroupBoxCashPhenix.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCashPhenix.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBoxCashPhenix.Location = New System.Drawing.Point(13, 409)
        Me.GroupBoxCashPhenix.Name = "GroupBoxCashPhenix"
        Me.GroupBoxCashPhenix.Size = New System.Drawing.Size(726, 75)
        Me.GroupBoxCashPhenix.TabIndex = 434
        Me.GroupBoxCashPhenix.TabStop = False
        Me.GroupBoxCashPhenix.Text = "Cajón Automático CASHPHENIX"
        '
        'CashPhenixPath
        '
        Me.CashPhenixPath.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CashPhenixPath", True))
        Me.CashPhenixPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CashPhenixPath.Location = New System.Drawing.Point(228, 46)
        Me.CashPhenixPath.Name = "CashPhenixPath"
        Me.CashPhenixPath.Size = New System.Drawing.Size(367, 21)
        Me.CashPhenixPath.TabIndex = 92
        '
        'CashPhenixPathButton
        '
        Me.CashPhenixPathButton.CausesValidation = False
        Me.CashPhenixPathButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashPhenixPathButton.ForeColor = System.Drawing.Color.Black
        Me.CashPhenixPathButton.Location = New System.Drawing.Point(600, 45)
        Me.CashPhenixPathButton.Name = "btnCashPhenixPath"
        Me.CashPhenixPathButton.Size = New System.Drawing.Size(37, 25)
        Me.CashPhenixPathButton.TabIndex = 94
        Me.CashPhenixPathButton.TabStop = False
        Me.CashPhenixPathButton.Text = "..."
        Me.CashPhenixPathButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CashPhenixPathButton.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(17, 49)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 15)
        Me.Label17.TabIndex = 93
        Me.Label17.Text = "Ruta CashPhenix"
        '
        'CashPhenixIP
        '
        Me.CashPhenixIP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CashPhenixIP", True))
        Me.CashPhenixIP.Location = New System.Drawing.Point(57, 20)
        Me.CashPhenixIP.Name = "CashPhenixIP"
        Me.CashPhenixIP.Size = New System.Drawing.Size(138, 22)
        Me.CashPhenixIP.TabIndex = 9
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(247, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(31, 15)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "Port"
        '
        'CashPhenixPort
        '
        Me.CashPhenixPort.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CashPhenixPort", True))
        Me.CashPhenixPort.Location = New System.Drawing.Point(303, 20)
        Me.CashPhenixPort.Name = "CashPhenixPort"
        Me.CashPhenixPort.Size = New System.Drawing.Size(72, 22)
        Me.CashPhenixPort.TabIndex = 7
        Me.CashPhenixPort.Value = Nothing
        '
        'GroupBoxPayDesk
        '
        Me.GroupBoxPayDesk.BackColor = System.Drawing.Color.White
        Me.GroupBoxPayDesk.Controls.Add(Label14)
        Me.GroupBoxPayDesk.Controls.Add(Me.PayDeskPassword)
        Me.GroupBoxPayDesk.Controls.Add(Me.PayDeskCertificado)
        Me.GroupBoxPayDesk.Controls.Add(Me.PayDeskCertificateButton)
        Me.GroupBoxPayDesk.Controls.Add(Me.lblPayDeskCertificado)
        Me.GroupBoxPayDesk.Controls.Add(Label15)
        Me.GroupBoxPayDesk.Controls.Add(Me.PayDeskIP)
        Me.GroupBoxPayDesk.Controls.Add(Me.Label16)
        Me.GroupBoxPayDesk.Controls.Add(Me.PayDeskPort)
        Me.GroupBoxPayDesk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPayDesk.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBoxPayDesk.Location = New System.Drawing.Point(13, 300)
        Me.GroupBoxPayDesk.Name = "GroupBoxPayDesk"
        Me.GroupBoxPayDesk.Size = New System.Drawing.Size(726, 105)
        Me.GroupBoxPayDesk.TabIndex = 433
        Me.GroupBoxPayDesk.TabStop = False
        Me.GroupBoxPayDesk.Text = "Cajón Automático PayDesk"
        '
        'PayDeskPassword
        '
        Me.PayDeskPassword.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PayDeskPassword", True))
        Me.PayDeskPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PayDeskPassword.Location = New System.Drawing.Point(137, 73)
        Me.PayDeskPassword.Name = "PayDeskPassword"
        Me.PayDeskPassword.Size = New System.Drawing.Size(149, 21)
        Me.PayDeskPassword.TabIndex = 95
        '
        'PayDeskCertificado
        '
        Me.PayDeskCertificado.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PayDeskCertificado", True))
        Me.PayDeskCertificado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PayDeskCertificado.Location = New System.Drawing.Point(137, 48)
        Me.PayDeskCertificado.Name = "PayDeskCertificado"
        Me.PayDeskCertificado.Size = New System.Drawing.Size(458, 21)
        Me.PayDeskCertificado.TabIndex = 92
        '
        'PayDeskCertificateButton
        '
        Me.PayDeskCertificateButton.CausesValidation = False
        Me.PayDeskCertificateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayDeskCertificateButton.ForeColor = System.Drawing.Color.Black
        Me.PayDeskCertificateButton.Location = New System.Drawing.Point(600, 45)
        Me.PayDeskCertificateButton.Name = "btnPayDeskCerfificado"
        Me.PayDeskCertificateButton.Size = New System.Drawing.Size(37, 25)
        Me.PayDeskCertificateButton.TabIndex = 94
        Me.PayDeskCertificateButton.TabStop = False
        Me.PayDeskCertificateButton.Text = "..."
        Me.PayDeskCertificateButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PayDeskCertificateButton.UseVisualStyleBackColor = True
        '
        'lblPayDeskCertificado
        '
        Me.lblPayDeskCertificado.AutoSize = True
        Me.lblPayDeskCertificado.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayDeskCertificado.ForeColor = System.Drawing.Color.Black
        Me.lblPayDeskCertificado.Location = New System.Drawing.Point(13, 51)
        Me.lblPayDeskCertificado.Name = "lblPayDeskCertificado"
        Me.lblPayDeskCertificado.Size = New System.Drawing.Size(98, 15)
        Me.lblPayDeskCertificado.TabIndex = 93
        Me.lblPayDeskCertificado.Text = "Ruta Certificado"
        '
        'PayDeskIP
        '
        Me.PayDeskIP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PayDeskIP", True))
        Me.PayDeskIP.Location = New System.Drawing.Point(57, 22)
        Me.PayDeskIP.Name = "PayDeskIP"
        Me.PayDeskIP.Size = New System.Drawing.Size(138, 22)
        Me.PayDeskIP.TabIndex = 9
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(247, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 15)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Port"
        '
        'PayDeskPort
        '
        Me.PayDeskPort.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PayDeskPort", True))
        Me.PayDeskPort.Location = New System.Drawing.Point(303, 22)
        Me.PayDeskPort.Name = "PayDeskPort"
        Me.PayDeskPort.Size = New System.Drawing.Size(72, 22)
        Me.PayDeskPort.TabIndex = 7
        Me.PayDeskPort.Value = Nothing
        '
        'SafePayGroup
        '
        Me.SafePayGroup.BackColor = System.Drawing.Color.White
        Me.SafePayGroup.Controls.Add(Me.Label9)
        Me.SafePayGroup.Controls.Add(Me.SafePayLog)
        Me.SafePayGroup.Controls.Add(Label12)
        Me.SafePayGroup.Controls.Add(Me.SafePayIP)
        Me.SafePayGroup.Controls.Add(Me.Label13)
        Me.SafePayGroup.Controls.Add(Me.SafePayPort)
        Me.SafePayGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SafePayGroup.ForeColor = System.Drawing.Color.Maroon
        Me.SafePayGroup.Location = New System.Drawing.Point(13, 194)
        Me.SafePayGroup.Name = "GroupBoxSafePay"
        Me.SafePayGroup.Size = New System.Drawing.Size(726, 52)
        Me.SafePayGroup.TabIndex = 431
        Me.SafePayGroup.TabStop = False
        Me.SafePayGroup.Text = "Cajón Automático SafePay"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(386, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 15)
        Me.Label9.TabIndex = 432
        Me.Label9.Text = "Log"
        '
        'SafePayLog
        '
        Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SafePayLog.Appearance = Appearance17
        Me.SafePayLog.BackColor = System.Drawing.Color.Transparent
        Me.SafePayLog.BitAsociado = 0
        Me.SafePayLog.BloquearEdicion = False
        Me.SafePayLog.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "SafePayLog", True))
        Me.SafePayLog.Location = New System.Drawing.Point(364, 23)
        Me.SafePayLog.Name = "SafePayLog"
        Me.SafePayLog.Size = New System.Drawing.Size(28, 20)
        Me.SafePayLog.TabIndex = 431
        '
        'SafePayIP
        '
        Me.SafePayIP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SafePayIP", True))
        Me.SafePayIP.Location = New System.Drawing.Point(57, 22)
        Me.SafePayIP.Name = "SafePayIP"
        Me.SafePayIP.Size = New System.Drawing.Size(138, 22)
        Me.SafePayIP.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(214, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 15)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Port"
        '
        'SafePayPort
        '
        Me.SafePayPort.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SafePayPort", True))
        Me.SafePayPort.Location = New System.Drawing.Point(254, 22)
        Me.SafePayPort.Name = "SafePayPort"
        Me.SafePayPort.Size = New System.Drawing.Size(72, 22)
        Me.SafePayPort.TabIndex = 7
        Me.SafePayPort.Value = Nothing
        '
        'GroupBoxCashKeeperV2
        '
        Me.GroupBoxCashKeeperV2.BackColor = System.Drawing.Color.White
        Me.GroupBoxCashKeeperV2.Controls.Add(Me.CK2_Port1)
        Me.GroupBoxCashKeeperV2.Controls.Add(Label6)
        Me.GroupBoxCashKeeperV2.Controls.Add(Me.CK2_Port2)
        Me.GroupBoxCashKeeperV2.Controls.Add(Label7)
        Me.GroupBoxCashKeeperV2.Controls.Add(Label8)
        Me.GroupBoxCashKeeperV2.Controls.Add(Me.CK2_IP)
        Me.GroupBoxCashKeeperV2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCashKeeperV2.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBoxCashKeeperV2.Location = New System.Drawing.Point(13, 140)
        Me.GroupBoxCashKeeperV2.Name = "GroupBoxCashKeeperV2"
        Me.GroupBoxCashKeeperV2.Size = New System.Drawing.Size(726, 50)
        Me.GroupBoxCashKeeperV2.TabIndex = 430
        Me.GroupBoxCashKeeperV2.TabStop = False
        Me.GroupBoxCashKeeperV2.Text = "Cajón Automático CASHKEEPER (V2)"
        '
        'CK2_Port1
        '
        Me.CK2_Port1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CK2_Port1", True))
        Me.CK2_Port1.Location = New System.Drawing.Point(270, 21)
        Me.CK2_Port1.Name = "CK2_Port1"
        Me.CK2_Port1.Size = New System.Drawing.Size(100, 22)
        Me.CK2_Port1.TabIndex = 6
        Me.CK2_Port1.Value = Nothing
        '
        'CK2_Port2
        '
        Me.CK2_Port2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CK2_Port2", True))
        Me.CK2_Port2.Location = New System.Drawing.Point(477, 21)
        Me.CK2_Port2.Name = "CK2_Port2"
        Me.CK2_Port2.Size = New System.Drawing.Size(100, 22)
        Me.CK2_Port2.TabIndex = 5
        Me.CK2_Port2.Value = Nothing
        '
        'CK2_IP
        '
        Me.CK2_IP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "CK2_IP", True))
        Me.CK2_IP.Location = New System.Drawing.Point(61, 21)
        Me.CK2_IP.Name = "CK2_IP"
        Me.CK2_IP.Size = New System.Drawing.Size(100, 22)
        Me.CK2_IP.TabIndex = 1
        '
        'GroupBoxCConnector
        '
        Me.GroupBoxCConnector.BackColor = System.Drawing.Color.White
        Me.GroupBoxCConnector.Controls.Add(Me.CConnectorPath)
        Me.GroupBoxCConnector.Controls.Add(Me.CConnectorPathButton)
        Me.GroupBoxCConnector.Controls.Add(Me.lblCConnectorPath)
        Me.GroupBoxCConnector.Controls.Add(Label4)
        Me.GroupBoxCConnector.Controls.Add(Me.CConnectorIP)
        Me.GroupBoxCConnector.Controls.Add(Me.Label5)
        Me.GroupBoxCConnector.Controls.Add(Me.CConnectorPort)
        Me.GroupBoxCConnector.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCConnector.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBoxCConnector.Location = New System.Drawing.Point(13, 62)
        Me.GroupBoxCConnector.Name = "GroupBoxCConnector"
        Me.GroupBoxCConnector.Size = New System.Drawing.Size(726, 75)
        Me.GroupBoxCConnector.TabIndex = 429
        Me.GroupBoxCConnector.TabStop = False
        Me.GroupBoxCConnector.Text = "Cajón Automático CASHLOGY CONNECTOR II"
        '
        'CConnectorPath
        '
        Me.CConnectorPath.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CConnectorPath", True))
        Me.CConnectorPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CConnectorPath.Location = New System.Drawing.Point(228, 46)
        Me.CConnectorPath.Name = "CConnectorPath"
        Me.CConnectorPath.Size = New System.Drawing.Size(367, 21)
        Me.CConnectorPath.TabIndex = 92
        '
        'CConnectorPathButton
        '
        Me.CConnectorPathButton.CausesValidation = False
        Me.CConnectorPathButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CConnectorPathButton.ForeColor = System.Drawing.Color.Black
        Me.CConnectorPathButton.Location = New System.Drawing.Point(600, 45)
        Me.CConnectorPathButton.Name = "btnCConnectorPath"
        Me.CConnectorPathButton.Size = New System.Drawing.Size(37, 25)
        Me.CConnectorPathButton.TabIndex = 94
        Me.CConnectorPathButton.TabStop = False
        Me.CConnectorPathButton.Text = "..."
        Me.CConnectorPathButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CConnectorPathButton.UseVisualStyleBackColor = True
        '
        'lblCConnectorPath
        '
        Me.lblCConnectorPath.AutoSize = True
        Me.lblCConnectorPath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCConnectorPath.ForeColor = System.Drawing.Color.Black
        Me.lblCConnectorPath.Location = New System.Drawing.Point(17, 49)
        Me.lblCConnectorPath.Name = "lblCConnectorPath"
        Me.lblCConnectorPath.Size = New System.Drawing.Size(159, 15)
        Me.lblCConnectorPath.TabIndex = 93
        Me.lblCConnectorPath.Text = "Ruta Cashlogy Connector II"
        '
        'CConnectorIP
        '
        Me.CConnectorIP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CConnectorIP", True))
        Me.CConnectorIP.Location = New System.Drawing.Point(57, 20)
        Me.CConnectorIP.Name = "CConnectorIP"
        Me.CConnectorIP.Size = New System.Drawing.Size(138, 22)
        Me.CConnectorIP.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(247, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 15)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Port"
        '
        'CConnectorPort
        '
        Me.CConnectorPort.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CConnectorPort", True))
        Me.CConnectorPort.Location = New System.Drawing.Point(303, 20)
        Me.CConnectorPort.Name = "CConnectorPort"
        Me.CConnectorPort.Size = New System.Drawing.Size(72, 22)
        Me.CConnectorPort.TabIndex = 7
        Me.CConnectorPort.Value = Nothing
        '
        'GroupBoxInfinity
        '
        Me.GroupBoxInfinity.BackColor = System.Drawing.Color.White
        Me.GroupBoxInfinity.Controls.Add(Infinity_Events_PortLabel)
        Me.GroupBoxInfinity.Controls.Add(Me.Infinity_Events_Port)
        Me.GroupBoxInfinity.Controls.Add(Infinity_Events_IPLabel)
        Me.GroupBoxInfinity.Controls.Add(Me.Infinity_Events_IP)
        Me.GroupBoxInfinity.Controls.Add(Infinity_FCC_IPLabel)
        Me.GroupBoxInfinity.Controls.Add(Me.Infinity_FCC_IP)
        Me.GroupBoxInfinity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInfinity.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBoxInfinity.Location = New System.Drawing.Point(13, 248)
        Me.GroupBoxInfinity.Name = "GroupBoxInfinity"
        Me.GroupBoxInfinity.Size = New System.Drawing.Size(726, 45)
        Me.GroupBoxInfinity.TabIndex = 7
        Me.GroupBoxInfinity.TabStop = False
        Me.GroupBoxInfinity.Text = "Cajón Automático INFINITY"
        '
        'Infinity_Events_Port
        '
        Me.Infinity_Events_Port.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Infinity_Events_Port", True))
        Me.Infinity_Events_Port.Location = New System.Drawing.Point(477, 19)
        Me.Infinity_Events_Port.Name = "Infinity_Events_Port"
        Me.Infinity_Events_Port.Size = New System.Drawing.Size(100, 22)
        Me.Infinity_Events_Port.TabIndex = 5
        Me.Infinity_Events_Port.Value = Nothing
        '
        'Infinity_Events_IP
        '
        Me.Infinity_Events_IP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "Infinity_Events_IP", True))
        Me.Infinity_Events_IP.Location = New System.Drawing.Point(262, 19)
        Me.Infinity_Events_IP.Name = "Infinity_Events_IP"
        Me.Infinity_Events_IP.Size = New System.Drawing.Size(100, 22)
        Me.Infinity_Events_IP.TabIndex = 3
        '
        'Infinity_FCC_IP
        '
        Me.Infinity_FCC_IP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "Infinity_FCC_IP", True))
        Me.Infinity_FCC_IP.Location = New System.Drawing.Point(61, 19)
        Me.Infinity_FCC_IP.Name = "Infinity_FCC_IP"
        Me.Infinity_FCC_IP.Size = New System.Drawing.Size(100, 22)
        Me.Infinity_FCC_IP.TabIndex = 1
        '
        'GroupBoxCashGuard
        '
        Me.GroupBoxCashGuard.BackColor = System.Drawing.Color.White
        Me.GroupBoxCashGuard.Controls.Add(CashGuardLoginLabel)
        Me.GroupBoxCashGuard.Controls.Add(Me.CashGuardLogin)
        Me.GroupBoxCashGuard.Controls.Add(CashGuardPasswordLabel)
        Me.GroupBoxCashGuard.Controls.Add(Me.CashGuardPassword)
        Me.GroupBoxCashGuard.Controls.Add(Me.CashGuardPortLabel)
        Me.GroupBoxCashGuard.Controls.Add(Me.CashGuardPort)
        Me.GroupBoxCashGuard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCashGuard.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBoxCashGuard.Location = New System.Drawing.Point(13, 7)
        Me.GroupBoxCashGuard.Name = "GroupBoxCashGuard"
        Me.GroupBoxCashGuard.Size = New System.Drawing.Size(726, 54)
        Me.GroupBoxCashGuard.TabIndex = 6
        Me.GroupBoxCashGuard.TabStop = False
        Me.GroupBoxCashGuard.Text = "Cajón Automático CASHGUARD"
        '
        'CashGuardLogin
        '
        Me.CashGuardLogin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CashGuardLogin", True))
        Me.CashGuardLogin.Location = New System.Drawing.Point(245, 22)
        Me.CashGuardLogin.Name = "CashGuardLogin"
        Me.CashGuardLogin.Size = New System.Drawing.Size(100, 22)
        Me.CashGuardLogin.TabIndex = 5
        '
        'CashGuardPassword
        '
        Me.CashGuardPassword.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CashGuardPassword", True))
        Me.CashGuardPassword.Location = New System.Drawing.Point(481, 22)
        Me.CashGuardPassword.Name = "CashGuardPassword"
        Me.CashGuardPassword.Size = New System.Drawing.Size(100, 22)
        Me.CashGuardPassword.TabIndex = 3
        '
        'CashGuardPortLabel
        '
        Me.CashGuardPortLabel.AutoSize = True
        Me.CashGuardPortLabel.ForeColor = System.Drawing.Color.Black
        Me.CashGuardPortLabel.Location = New System.Drawing.Point(40, 26)
        Me.CashGuardPortLabel.Name = "CashGuardPortLabel"
        Me.CashGuardPortLabel.Size = New System.Drawing.Size(56, 15)
        Me.CashGuardPortLabel.TabIndex = 0
        Me.CashGuardPortLabel.Text = "N.Puerto"
        '
        'CashGuardPort
        '
        Me.CashGuardPort.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CashGuardPort", True))
        Me.CashGuardPort.Location = New System.Drawing.Point(103, 22)
        Me.CashGuardPort.Name = "CashGuardPort"
        Me.CashGuardPort.Size = New System.Drawing.Size(42, 22)
        Me.CashGuardPort.TabIndex = 1
        Me.CashGuardPort.Value = Nothing
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.CashCubeGroup)
        Me.UltraTabPageControl3.Controls.Add(Me.CashKeeperV1Group)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBoxAzkoyenPosForNet)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBoxBipProcess)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(764, 599)
        '
        'CashKeeperV1Group
        '
        Me.CashKeeperV1Group.BackColor = System.Drawing.Color.White
        Me.CashKeeperV1Group.Controls.Add(Me.CashKeeperAutoDetectButton)
        Me.CashKeeperV1Group.Controls.Add(Me.CK_PortPLabel)
        Me.CashKeeperV1Group.Controls.Add(Me.CK_PortP)
        Me.CashKeeperV1Group.Controls.Add(Me.CK_PortHLabel)
        Me.CashKeeperV1Group.Controls.Add(Me.CK_PortH)
        Me.CashKeeperV1Group.Controls.Add(Me.CK_PortDLabel)
        Me.CashKeeperV1Group.Controls.Add(Me.CK_PortD)
        Me.CashKeeperV1Group.Controls.Add(Me.CK_PortBLabel)
        Me.CashKeeperV1Group.Controls.Add(Me.CK_PortB)
        Me.CashKeeperV1Group.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashKeeperV1Group.ForeColor = System.Drawing.Color.Maroon
        Me.CashKeeperV1Group.Location = New System.Drawing.Point(13, 63)
        Me.CashKeeperV1Group.Name = "GroupBoxCashKeeperV1"
        Me.CashKeeperV1Group.Size = New System.Drawing.Size(726, 67)
        Me.CashKeeperV1Group.TabIndex = 7
        Me.CashKeeperV1Group.TabStop = False
        Me.CashKeeperV1Group.Text = "Cajón Automático CASHKEEPER (V1)"
        '
        'CashKeeperAutoDetectButton
        '
        Me.CashKeeperAutoDetectButton.CausesValidation = False
        Me.CashKeeperAutoDetectButton.ForeColor = System.Drawing.Color.Black
        Me.CashKeeperAutoDetectButton.Location = New System.Drawing.Point(320, 30)
        Me.CashKeeperAutoDetectButton.Name = "CashKeeperAutoDetect"
        Me.CashKeeperAutoDetectButton.Size = New System.Drawing.Size(176, 28)
        Me.CashKeeperAutoDetectButton.TabIndex = 8
        Me.CashKeeperAutoDetectButton.TabStop = False
        Me.CashKeeperAutoDetectButton.Text = "Detección Automática"
        Me.CashKeeperAutoDetectButton.UseVisualStyleBackColor = True
        '
        'CK_PortPLabel
        '
        Me.CK_PortPLabel.AutoSize = True
        Me.CK_PortPLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CK_PortPLabel.ForeColor = System.Drawing.Color.Black
        Me.CK_PortPLabel.Location = New System.Drawing.Point(240, 18)
        Me.CK_PortPLabel.Name = "CK_PortPLabel"
        Me.CK_PortPLabel.Size = New System.Drawing.Size(40, 14)
        Me.CK_PortPLabel.TabIndex = 6
        Me.CK_PortPLabel.Text = "Port P"
        '
        'CK_PortP
        '
        Me.CK_PortP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CK_PortP", True))
        Me.CK_PortP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CK_PortP.Location = New System.Drawing.Point(242, 34)
        Me.CK_PortP.Name = "CK_PortP"
        Me.CK_PortP.Size = New System.Drawing.Size(53, 21)
        Me.CK_PortP.TabIndex = 3
        Me.CK_PortP.Value = Nothing
        '
        'CK_PortHLabel
        '
        Me.CK_PortHLabel.AutoSize = True
        Me.CK_PortHLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CK_PortHLabel.ForeColor = System.Drawing.Color.Black
        Me.CK_PortHLabel.Location = New System.Drawing.Point(172, 18)
        Me.CK_PortHLabel.Name = "CK_PortHLabel"
        Me.CK_PortHLabel.Size = New System.Drawing.Size(40, 14)
        Me.CK_PortHLabel.TabIndex = 4
        Me.CK_PortHLabel.Text = "Port H"
        '
        'CK_PortH
        '
        Me.CK_PortH.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CK_PortH", True))
        Me.CK_PortH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CK_PortH.Location = New System.Drawing.Point(175, 34)
        Me.CK_PortH.Name = "CK_PortH"
        Me.CK_PortH.Size = New System.Drawing.Size(52, 21)
        Me.CK_PortH.TabIndex = 2
        Me.CK_PortH.Value = Nothing
        '
        'CK_PortDLabel
        '
        Me.CK_PortDLabel.AutoSize = True
        Me.CK_PortDLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CK_PortDLabel.ForeColor = System.Drawing.Color.Black
        Me.CK_PortDLabel.Location = New System.Drawing.Point(106, 18)
        Me.CK_PortDLabel.Name = "CK_PortDLabel"
        Me.CK_PortDLabel.Size = New System.Drawing.Size(40, 14)
        Me.CK_PortDLabel.TabIndex = 2
        Me.CK_PortDLabel.Text = "Port D"
        '
        'CK_PortD
        '
        Me.CK_PortD.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CK_PortD", True))
        Me.CK_PortD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CK_PortD.Location = New System.Drawing.Point(108, 34)
        Me.CK_PortD.Name = "CK_PortD"
        Me.CK_PortD.Size = New System.Drawing.Size(51, 21)
        Me.CK_PortD.TabIndex = 1
        Me.CK_PortD.Value = Nothing
        '
        'CK_PortBLabel
        '
        Me.CK_PortBLabel.AutoSize = True
        Me.CK_PortBLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CK_PortBLabel.ForeColor = System.Drawing.Color.Black
        Me.CK_PortBLabel.Location = New System.Drawing.Point(38, 18)
        Me.CK_PortBLabel.Name = "CK_PortBLabel"
        Me.CK_PortBLabel.Size = New System.Drawing.Size(40, 14)
        Me.CK_PortBLabel.TabIndex = 0
        Me.CK_PortBLabel.Text = "Port B"
        '
        'CK_PortB
        '
        Me.CK_PortB.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CK_PortB", True))
        Me.CK_PortB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CK_PortB.Location = New System.Drawing.Point(40, 34)
        Me.CK_PortB.Name = "CK_PortB"
        Me.CK_PortB.Size = New System.Drawing.Size(51, 21)
        Me.CK_PortB.TabIndex = 0
        Me.CK_PortB.Value = Nothing
        '
        'GroupBoxAzkoyenPosForNet
        '
        Me.GroupBoxAzkoyenPosForNet.BackColor = System.Drawing.Color.White
        Me.GroupBoxAzkoyenPosForNet.Controls.Add(Me.PFN_Identificador)
        Me.GroupBoxAzkoyenPosForNet.Controls.Add(Me.AzkoyenSearchButton)
        Me.GroupBoxAzkoyenPosForNet.Controls.Add(Me.PFN_IdentificadorLabel)
        Me.GroupBoxAzkoyenPosForNet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAzkoyenPosForNet.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBoxAzkoyenPosForNet.Location = New System.Drawing.Point(13, 10)
        Me.GroupBoxAzkoyenPosForNet.Name = "GroupBoxAzkoyenPosForNet"
        Me.GroupBoxAzkoyenPosForNet.Size = New System.Drawing.Size(726, 50)
        Me.GroupBoxAzkoyenPosForNet.TabIndex = 6
        Me.GroupBoxAzkoyenPosForNet.TabStop = False
        Me.GroupBoxAzkoyenPosForNet.Text = "Cajón Automático AZKOYEN"
        '
        'PFN_Identificador
        '
        Me.PFN_Identificador.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PFN_Identificador", True))
        Me.PFN_Identificador.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PFN_Identificador.Location = New System.Drawing.Point(214, 18)
        Me.PFN_Identificador.Name = "PFN_Identificador"
        Me.PFN_Identificador.Size = New System.Drawing.Size(173, 21)
        Me.PFN_Identificador.TabIndex = 0
        '
        'AzkoyenSearchButton
        '
        Me.AzkoyenSearchButton.CausesValidation = False
        Me.AzkoyenSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AzkoyenSearchButton.ForeColor = System.Drawing.Color.Black
        Me.AzkoyenSearchButton.Location = New System.Drawing.Point(393, 15)
        Me.AzkoyenSearchButton.Name = "BuscarPosForNet"
        Me.AzkoyenSearchButton.Size = New System.Drawing.Size(148, 25)
        Me.AzkoyenSearchButton.TabIndex = 91
        Me.AzkoyenSearchButton.TabStop = False
        Me.AzkoyenSearchButton.Text = "Buscar dispositivos"
        Me.AzkoyenSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AzkoyenSearchButton.UseVisualStyleBackColor = True
        '
        'PFN_IdentificadorLabel
        '
        Me.PFN_IdentificadorLabel.AutoSize = True
        Me.PFN_IdentificadorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFN_IdentificadorLabel.ForeColor = System.Drawing.Color.Black
        Me.PFN_IdentificadorLabel.Location = New System.Drawing.Point(131, 21)
        Me.PFN_IdentificadorLabel.Name = "PFN_IdentificadorLabel"
        Me.PFN_IdentificadorLabel.Size = New System.Drawing.Size(78, 15)
        Me.PFN_IdentificadorLabel.TabIndex = 2
        Me.PFN_IdentificadorLabel.Text = "Identificador"
        '
        'GroupBoxBipProcess
        '
        Me.GroupBoxBipProcess.BackColor = System.Drawing.Color.White
        Me.GroupBoxBipProcess.Controls.Add(Me.BipProcessPath)
        Me.GroupBoxBipProcess.Controls.Add(Me.BipProcessPathButton)
        Me.GroupBoxBipProcess.Controls.Add(Me.lblBipProcessPath)
        Me.GroupBoxBipProcess.Controls.Add(Label10)
        Me.GroupBoxBipProcess.Controls.Add(Me.BipProcessIP)
        Me.GroupBoxBipProcess.Controls.Add(Me.Label11)
        Me.GroupBoxBipProcess.Controls.Add(Me.BipProcessPort)
        Me.GroupBoxBipProcess.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxBipProcess.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBoxBipProcess.Location = New System.Drawing.Point(13, 137)
        Me.GroupBoxBipProcess.Name = "GroupBoxBipProcess"
        Me.GroupBoxBipProcess.Size = New System.Drawing.Size(726, 74)
        Me.GroupBoxBipProcess.TabIndex = 432
        Me.GroupBoxBipProcess.TabStop = False
        Me.GroupBoxBipProcess.Text = "Cajón Automático Bip TPV"
        '
        'BipProcessPath
        '
        Me.BipProcessPath.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "BipProcessPath", True))
        Me.BipProcessPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.BipProcessPath.Location = New System.Drawing.Point(228, 48)
        Me.BipProcessPath.Name = "BipProcessPath"
        Me.BipProcessPath.Size = New System.Drawing.Size(367, 21)
        Me.BipProcessPath.TabIndex = 92
        '
        'BipProcessPathButton
        '
        Me.BipProcessPathButton.CausesValidation = False
        Me.BipProcessPathButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BipProcessPathButton.ForeColor = System.Drawing.Color.Black
        Me.BipProcessPathButton.Location = New System.Drawing.Point(600, 45)
        Me.BipProcessPathButton.Name = "btnBipTPV"
        Me.BipProcessPathButton.Size = New System.Drawing.Size(37, 25)
        Me.BipProcessPathButton.TabIndex = 94
        Me.BipProcessPathButton.TabStop = False
        Me.BipProcessPathButton.Text = "..."
        Me.BipProcessPathButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BipProcessPathButton.UseVisualStyleBackColor = True
        '
        'lblBipProcessPath
        '
        Me.lblBipProcessPath.AutoSize = True
        Me.lblBipProcessPath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBipProcessPath.ForeColor = System.Drawing.Color.Black
        Me.lblBipProcessPath.Location = New System.Drawing.Point(17, 51)
        Me.lblBipProcessPath.Name = "lblBipProcessPath"
        Me.lblBipProcessPath.Size = New System.Drawing.Size(80, 15)
        Me.lblBipProcessPath.TabIndex = 93
        Me.lblBipProcessPath.Text = "Ruta Bip TPV"
        '
        'BipProcessIP
        '
        Me.BipProcessIP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "BipProcessIP", True))
        Me.BipProcessIP.Location = New System.Drawing.Point(57, 22)
        Me.BipProcessIP.Name = "BipProcessIP"
        Me.BipProcessIP.Size = New System.Drawing.Size(138, 22)
        Me.BipProcessIP.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(247, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 15)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Port"
        '
        'BipProcessPort
        '
        Me.BipProcessPort.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "BipProcessPort", True))
        Me.BipProcessPort.Location = New System.Drawing.Point(303, 22)
        Me.BipProcessPort.Name = "BipProcessPort"
        Me.BipProcessPort.Size = New System.Drawing.Size(72, 22)
        Me.BipProcessPort.TabIndex = 7
        Me.BipProcessPort.Value = Nothing
        '
        'VisualizationTab
        '
        Me.VisualizationTab.Controls.Add(Me.GroupBox4)
        Me.VisualizationTab.Controls.Add(Me.GroupBox2)
        Me.VisualizationTab.Location = New System.Drawing.Point(-10000, -10000)
        Me.VisualizationTab.Name = "UltraTabPageControl4"
        Me.VisualizationTab.Size = New System.Drawing.Size(764, 599)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.CopySecondScreenTemplateButton)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.MostrarEnSegundaPantallaLin2)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.MostrarEnSegundaPantallaLin1)
        Me.GroupBox4.Controls.Add(Me.MostrarEnSegundaPantalla)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(16, 283)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(732, 154)
        Me.GroupBox4.TabIndex = 434
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Visualización Segunda Pantalla"
        '
        'CopySecondScreenTemplateButton
        '
        Me.CopySecondScreenTemplateButton.CausesValidation = False
        Me.CopySecondScreenTemplateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopySecondScreenTemplateButton.ForeColor = System.Drawing.Color.Black
        Me.CopySecondScreenTemplateButton.Location = New System.Drawing.Point(285, 31)
        Me.CopySecondScreenTemplateButton.Name = "CopiarPlantillaSegundaPantalla"
        Me.CopySecondScreenTemplateButton.Size = New System.Drawing.Size(148, 25)
        Me.CopySecondScreenTemplateButton.TabIndex = 436
        Me.CopySecondScreenTemplateButton.TabStop = False
        Me.CopySecondScreenTemplateButton.Text = "Copiar plantilla"
        Me.CopySecondScreenTemplateButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CopySecondScreenTemplateButton.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(21, 100)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(82, 15)
        Me.Label21.TabIndex = 433
        Me.Label21.Text = "Texto Línea 2"
        '
        'MostrarEnSegundaPantallaLin2
        '
        Me.MostrarEnSegundaPantallaLin2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "MostrarEnSegundaPantallaLin2", True))
        Me.MostrarEnSegundaPantallaLin2.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostrarEnSegundaPantallaLin2.Location = New System.Drawing.Point(164, 98)
        Me.MostrarEnSegundaPantallaLin2.Name = "MostrarEnSegundaPantallaLin2"
        Me.MostrarEnSegundaPantallaLin2.Size = New System.Drawing.Size(546, 23)
        Me.MostrarEnSegundaPantallaLin2.TabIndex = 434
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(21, 73)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(82, 15)
        Me.Label22.TabIndex = 431
        Me.Label22.Text = "Texto Línea 1"
        '
        'MostrarEnSegundaPantallaLin1
        '
        Me.MostrarEnSegundaPantallaLin1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "MostrarEnSegundaPantallaLin1", True))
        Me.MostrarEnSegundaPantallaLin1.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostrarEnSegundaPantallaLin1.Location = New System.Drawing.Point(164, 71)
        Me.MostrarEnSegundaPantallaLin1.Name = "MostrarEnSegundaPantallaLin1"
        Me.MostrarEnSegundaPantallaLin1.Size = New System.Drawing.Size(546, 23)
        Me.MostrarEnSegundaPantallaLin1.TabIndex = 432
        '
        'MostrarEnSegundaPantalla
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Me.MostrarEnSegundaPantalla.Appearance = Appearance18
        Me.MostrarEnSegundaPantalla.BackColor = System.Drawing.Color.Transparent
        Me.MostrarEnSegundaPantalla.BitAsociado = 0
        Me.MostrarEnSegundaPantalla.BloquearEdicion = False
        Me.MostrarEnSegundaPantalla.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MostrarEnSegundaPantalla.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "MostrarEnSegundaPantalla", True))
        Me.MostrarEnSegundaPantalla.Location = New System.Drawing.Point(24, 37)
        Me.MostrarEnSegundaPantalla.Name = "MostrarEnSegundaPantalla"
        Me.MostrarEnSegundaPantalla.Size = New System.Drawing.Size(196, 20)
        Me.MostrarEnSegundaPantalla.TabIndex = 430
        Me.MostrarEnSegundaPantalla.Text = "Mostrar en Segunda Pantalla"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.CopyDisplayTemplateButton)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.MostrarEnVisorLin2)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.MostrarEnVisorLin1)
        Me.GroupBox2.Controls.Add(Me.MostrarEnVisor)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(16, 102)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(732, 154)
        Me.GroupBox2.TabIndex = 433
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Visualización Visor"
        '
        'CopyDisplayTemplateButton
        '
        Me.CopyDisplayTemplateButton.CausesValidation = False
        Me.CopyDisplayTemplateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyDisplayTemplateButton.ForeColor = System.Drawing.Color.Black
        Me.CopyDisplayTemplateButton.Location = New System.Drawing.Point(285, 31)
        Me.CopyDisplayTemplateButton.Name = "CopiarPlantillaVisor"
        Me.CopyDisplayTemplateButton.Size = New System.Drawing.Size(148, 25)
        Me.CopyDisplayTemplateButton.TabIndex = 435
        Me.CopyDisplayTemplateButton.TabStop = False
        Me.CopyDisplayTemplateButton.Text = "Copiar plantilla"
        Me.CopyDisplayTemplateButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CopyDisplayTemplateButton.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(21, 100)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(82, 15)
        Me.Label51.TabIndex = 433
        Me.Label51.Text = "Texto Línea 2"
        '
        'MostrarEnVisorLin2
        '
        Me.MostrarEnVisorLin2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "MostrarEnVisorLin2", True))
        Me.MostrarEnVisorLin2.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostrarEnVisorLin2.Location = New System.Drawing.Point(164, 98)
        Me.MostrarEnVisorLin2.Name = "MostrarEnVisorLin2"
        Me.MostrarEnVisorLin2.Size = New System.Drawing.Size(546, 23)
        Me.MostrarEnVisorLin2.TabIndex = 434
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(21, 73)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(82, 15)
        Me.Label50.TabIndex = 431
        Me.Label50.Text = "Texto Línea 1"
        '
        'MostrarEnVisorLin1
        '
        Me.MostrarEnVisorLin1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "MostrarEnVisorLin1", True))
        Me.MostrarEnVisorLin1.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostrarEnVisorLin1.Location = New System.Drawing.Point(164, 71)
        Me.MostrarEnVisorLin1.Name = "MostrarEnVisorLin1"
        Me.MostrarEnVisorLin1.Size = New System.Drawing.Size(546, 23)
        Me.MostrarEnVisorLin1.TabIndex = 432
        '
        'MostrarEnVisor
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
        Me.MostrarEnVisor.Appearance = Appearance19
        Me.MostrarEnVisor.BackColor = System.Drawing.Color.Transparent
        Me.MostrarEnVisor.BitAsociado = 0
        Me.MostrarEnVisor.BloquearEdicion = False
        Me.MostrarEnVisor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MostrarEnVisor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "MostrarEnVisor", True))
        Me.MostrarEnVisor.Location = New System.Drawing.Point(24, 37)
        Me.MostrarEnVisor.Name = "MostrarEnVisor"
        Me.MostrarEnVisor.Size = New System.Drawing.Size(155, 20)
        Me.MostrarEnVisor.TabIndex = 430
        Me.MostrarEnVisor.Text = "Mostrar en Visor"
        '
        'DeviceTabs
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Me.DeviceTabs.ActiveTabAppearance = Appearance20
        Me.DeviceTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance21.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance21.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance21.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance21.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.DeviceTabs.Appearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.DeviceTabs.ClientAreaAppearance = Appearance22
        Me.DeviceTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.DeviceTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.DeviceTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.DeviceTabs.Controls.Add(Me.UltraTabPageControl3)
        Me.DeviceTabs.Controls.Add(Me.VisualizationTab)
        Me.DeviceTabs.Location = New System.Drawing.Point(10, 42)
        Me.DeviceTabs.Name = "Dispositivos2"
        Me.DeviceTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.DeviceTabs.Size = New System.Drawing.Size(768, 625)
        Me.DeviceTabs.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Dispositivos"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Dispositivos 2"
        UltraTab4.TabPage = Me.VisualizationTab
        UltraTab4.Text = "Visualización"
        Me.DeviceTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4})
        Me.DeviceTabs.TabStop = False
        Me.DeviceTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(764, 599)
        '
        'TellaNoToolStrip1
        '
        Me.TellaNoToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TellaNoToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TellaNoToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TellaNoToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UtilitiesButton})
        Me.TellaNoToolStrip1.Location = New System.Drawing.Point(0, 677)
        Me.TellaNoToolStrip1.Name = "TellaNoToolStrip1"
        Me.TellaNoToolStrip1.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.TellaNoToolStrip1.Size = New System.Drawing.Size(789, 25)
        Me.TellaNoToolStrip1.TabIndex = 32
        Me.TellaNoToolStrip1.Text = "TellaNoToolStrip1"
        '
        'UtilitiesButton
        '
        Me.UtilitiesButton.Image = My.Resources.Image46
        Me.UtilitiesButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.UtilitiesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UtilitiesButton.Name = "cmdUtilidadesCajon"
        Me.UtilitiesButton.Size = New System.Drawing.Size(153, 22)
        Me.UtilitiesButton.Text = "Utilidades Prueba Cajón"
        '
        'CashCubeGroup
        '
        Me.CashCubeGroup.BackColor = System.Drawing.Color.White
        Me.CashCubeGroup.Controls.Add(Label2)
        Me.CashCubeGroup.Controls.Add(Me.CashCubeIP)
        Me.CashCubeGroup.Controls.Add(Me.Label3)
        Me.CashCubeGroup.Controls.Add(Me.CashCubePort)
        Me.CashCubeGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashCubeGroup.ForeColor = System.Drawing.Color.Maroon
        Me.CashCubeGroup.Location = New System.Drawing.Point(13, 220)
        Me.CashCubeGroup.Name = "GroupBoxCashCube"
        Me.CashCubeGroup.Size = New System.Drawing.Size(726, 52)
        Me.CashCubeGroup.TabIndex = 433
        Me.CashCubeGroup.TabStop = False
        Me.CashCubeGroup.Text = "Cajón Automático CASH BANK - CUBE"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(13, 26)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(18, 15)
        Label2.TabIndex = 8
        Label2.Text = "IP"
        '
        'CashCubeIP
        '
        Me.CashCubeIP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CashCubeIP", True))
        Me.CashCubeIP.Location = New System.Drawing.Point(57, 22)
        Me.CashCubeIP.Name = "CashCubeIP"
        Me.CashCubeIP.Size = New System.Drawing.Size(138, 22)
        Me.CashCubeIP.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(247, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Port"
        '
        'CashCubePort
        '
        Me.CashCubePort.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CashCubePort", True))
        Me.CashCubePort.Location = New System.Drawing.Point(303, 22)
        Me.CashCubePort.Name = "CashCubePort"
        Me.CashCubePort.Size = New System.Drawing.Size(72, 22)
        Me.CashCubePort.TabIndex = 7
        Me.CashCubePort.Value = Nothing
        '
        'GroupBoxProsegur
        '
        Me.GroupBoxProsegur.BackColor = System.Drawing.Color.White
        Me.GroupBoxProsegur.Controls.Add(Me.ProsegurUser)
        Me.GroupBoxProsegur.Controls.Add(Label24)
        Me.GroupBoxProsegur.Controls.Add(Me.ProsegurPassword)
        Me.GroupBoxProsegur.Controls.Add(Label25)
        Me.GroupBoxProsegur.Controls.Add(Label26)
        Me.GroupBoxProsegur.Controls.Add(Me.ProsegurIP)
        Me.GroupBoxProsegur.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxProsegur.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBoxProsegur.Location = New System.Drawing.Point(12, 542)
        Me.GroupBoxProsegur.Name = "GroupBoxProsegur"
        Me.GroupBoxProsegur.Size = New System.Drawing.Size(726, 50)
        Me.GroupBoxProsegur.TabIndex = 431
        Me.GroupBoxProsegur.TabStop = False
        Me.GroupBoxProsegur.Text = "Cajón Automático PROSEGUR PAY"
        '
        'ProsegurUser
        '
        Me.ProsegurUser.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ProsegurUser", True))
        Me.ProsegurUser.Location = New System.Drawing.Point(270, 21)
        Me.ProsegurUser.Name = "ProsegurUser"
        Me.ProsegurUser.Size = New System.Drawing.Size(132, 22)
        Me.ProsegurUser.TabIndex = 6
        Me.ProsegurUser.Value = Nothing
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.ForeColor = System.Drawing.Color.Black
        Label24.Location = New System.Drawing.Point(455, 25)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(65, 15)
        Label24.TabIndex = 4
        Label24.Text = "Password"
        '
        'ProsegurPassword
        '
        Me.ProsegurPassword.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ProsegurPassword", True))
        Me.ProsegurPassword.Location = New System.Drawing.Point(527, 21)
        Me.ProsegurPassword.Name = "ProsegurPassword"
        Me.ProsegurPassword.Size = New System.Drawing.Size(132, 22)
        Me.ProsegurPassword.TabIndex = 5
        Me.ProsegurPassword.Value = Nothing
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.ForeColor = System.Drawing.Color.Black
        Label25.Location = New System.Drawing.Point(211, 25)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(51, 15)
        Label25.TabIndex = 2
        Label25.Text = "Usuario"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.ForeColor = System.Drawing.Color.Black
        Label26.Location = New System.Drawing.Point(13, 25)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(18, 15)
        Label26.TabIndex = 0
        Label26.Text = "IP"
        '
        'ProsegurIP
        '
        Me.ProsegurIP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "ProsegurIP", True))
        Me.ProsegurIP.Location = New System.Drawing.Point(61, 21)
        Me.ProsegurIP.Name = "ProsegurIP"
        Me.ProsegurIP.Size = New System.Drawing.Size(126, 22)
        Me.ProsegurIP.TabIndex = 1
        '
        'CashDrawerConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(789, 702)
        Me.Name = "FormConfigCajonAutomatico"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.CantidadFondoCaja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashDrawerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashDrawerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.LimiteAntirroboCambio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LimiteAntirroboPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModoCobro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FP_Manual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.ImaCashGroup.ResumeLayout(False)
        Me.ImaCashGroup.PerformLayout()
        CType(Me.ImaCashDirectorio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCashPhenix.ResumeLayout(False)
        Me.GroupBoxCashPhenix.PerformLayout()
        CType(Me.CashPhenixPath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashPhenixIP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashPhenixPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxPayDesk.ResumeLayout(False)
        Me.GroupBoxPayDesk.PerformLayout()
        CType(Me.PayDeskPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayDeskCertificado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayDeskIP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayDeskPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SafePayGroup.ResumeLayout(False)
        Me.SafePayGroup.PerformLayout()
        CType(Me.SafePayIP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SafePayPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCashKeeperV2.ResumeLayout(False)
        Me.GroupBoxCashKeeperV2.PerformLayout()
        CType(Me.CK2_Port1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CK2_Port2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CK2_IP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCConnector.ResumeLayout(False)
        Me.GroupBoxCConnector.PerformLayout()
        CType(Me.CConnectorPath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CConnectorIP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CConnectorPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxInfinity.ResumeLayout(False)
        Me.GroupBoxInfinity.PerformLayout()
        CType(Me.Infinity_Events_Port, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Infinity_Events_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Infinity_FCC_IP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCashGuard.ResumeLayout(False)
        Me.GroupBoxCashGuard.PerformLayout()
        CType(Me.CashGuardLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashGuardPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashGuardPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.CashKeeperV1Group.ResumeLayout(False)
        Me.CashKeeperV1Group.PerformLayout()
        CType(Me.CK_PortP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CK_PortH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CK_PortD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CK_PortB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAzkoyenPosForNet.ResumeLayout(False)
        Me.GroupBoxAzkoyenPosForNet.PerformLayout()
        CType(Me.PFN_Identificador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxBipProcess.ResumeLayout(False)
        Me.GroupBoxBipProcess.PerformLayout()
        CType(Me.BipProcessPath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BipProcessIP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BipProcessPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VisualizationTab.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.MostrarEnSegundaPantallaLin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MostrarEnSegundaPantallaLin1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.MostrarEnVisorLin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MostrarEnVisorLin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviceTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DeviceTabs.ResumeLayout(False)
        Me.TellaNoToolStrip1.ResumeLayout(False)
        Me.TellaNoToolStrip1.PerformLayout()
        Me.CashCubeGroup.ResumeLayout(False)
        Me.CashCubeGroup.PerformLayout()
        CType(Me.CashCubeIP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashCubePort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxProsegur.ResumeLayout(False)
        Me.GroupBoxProsegur.PerformLayout()
        CType(Me.ProsegurUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProsegurPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProsegurIP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DeviceTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TerminalLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblTerminal As System.Windows.Forms.Label
    Friend WithEvents CashDrawerDataSet As CapaDatos.DsConfigCajonAutomatico
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Tipo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents FP_Manual As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Activo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PaymentFormMaintButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PaymentFormSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PaymentFormLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CashDrawerGrid As CapaUtil.TellaNoGrid
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ModoCobro As CapaUtil.TellaNoEditorCombo
    Friend WithEvents TellaNoToolStrip1 As CapaUtil.TellaNoToolStrip
    Friend WithEvents UtilitiesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TipoLabel As System.Windows.Forms.Label
    Friend WithEvents FP_ManualLabel As System.Windows.Forms.Label
    Friend WithEvents ActivoLabel As System.Windows.Forms.Label
    Friend WithEvents WarningLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ConSeleccionPago As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SeleccionarPagoLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBoxInfinity As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxCashGuard As System.Windows.Forms.GroupBox
    Friend WithEvents Infinity_Events_Port As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Infinity_Events_IP As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Infinity_FCC_IP As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CashGuardPort As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CashGuardPortLabel As System.Windows.Forms.Label
    Friend WithEvents CashGuardLogin As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CashGuardPassword As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GroupBoxCConnector As System.Windows.Forms.GroupBox
    Friend WithEvents CConnectorPath As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CConnectorPathButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents lblCConnectorPath As System.Windows.Forms.Label
    Friend WithEvents CConnectorIP As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CConnectorPort As CapaUtil.TellaNoEditorNumerico
    Protected WithEvents ConfigFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBoxCashKeeperV2 As System.Windows.Forms.GroupBox
    Friend WithEvents CK2_Port2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CK2_IP As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CK2_Port1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBoxBipProcess As System.Windows.Forms.GroupBox
    Friend WithEvents BipProcessPath As CapaUtil.TellaNoEditorTexto
    Friend WithEvents BipProcessPathButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents lblBipProcessPath As System.Windows.Forms.Label
    Friend WithEvents BipProcessIP As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents BipProcessPort As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SafePayGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SafePayIP As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SafePayPort As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SafePayLog As CapaUtil.TellaNoEditorCheck
    Friend WithEvents lblLimiteAntirroboPago As System.Windows.Forms.Label
    Friend WithEvents LimiteAntirroboPago As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents lblLimiteAntirroboCambio As System.Windows.Forms.Label
    Friend WithEvents LimiteAntirroboCambio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents lblLimitarTransfPago As System.Windows.Forms.Label
    Friend WithEvents TransferLimitCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBoxPayDesk As System.Windows.Forms.GroupBox
    Friend WithEvents PayDeskCertificado As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PayDeskCertificateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents lblPayDeskCertificado As System.Windows.Forms.Label
    Friend WithEvents PayDeskIP As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PayDeskPort As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CashKeeperV1Group As System.Windows.Forms.GroupBox
    Friend WithEvents CashKeeperAutoDetectButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CK_PortPLabel As System.Windows.Forms.Label
    Friend WithEvents CK_PortP As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CK_PortHLabel As System.Windows.Forms.Label
    Friend WithEvents CK_PortH As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CK_PortDLabel As System.Windows.Forms.Label
    Friend WithEvents CK_PortD As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CK_PortBLabel As System.Windows.Forms.Label
    Friend WithEvents CK_PortB As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBoxAzkoyenPosForNet As System.Windows.Forms.GroupBox
    Friend WithEvents PFN_Identificador As CapaUtil.TellaNoEditorTexto
    Friend WithEvents AzkoyenSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PFN_IdentificadorLabel As System.Windows.Forms.Label
    Friend WithEvents PayDeskPassword As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GroupBoxCashPhenix As System.Windows.Forms.GroupBox
    Friend WithEvents CashPhenixPath As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CashPhenixPathButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CashPhenixIP As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CashPhenixPort As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TotalFundLabel As System.Windows.Forms.Label
    Friend WithEvents TotalFundDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents VisualizationTab As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MostrarEnVisor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents MostrarEnSegundaPantallaLin2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents MostrarEnSegundaPantallaLin1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents MostrarEnSegundaPantalla As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents MostrarEnVisorLin2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents MostrarEnVisorLin1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents CopySecondScreenTemplateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CopyDisplayTemplateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ImaCashGroup As System.Windows.Forms.GroupBox
    Friend WithEvents btnImaCashDirectorio As CapaUtil.TellaNoBotonClick
    Friend WithEvents ImaCashDirectorio As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DirectoryDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CantidadFondoCaja As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PriorizarCantidadFondoCaja As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CashCubeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CashCubeIP As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CashCubePort As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBoxProsegur As System.Windows.Forms.GroupBox
    Friend WithEvents ProsegurUser As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ProsegurPassword As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ProsegurIP As CapaUtil.TellaNoEditorTexto
End Class
