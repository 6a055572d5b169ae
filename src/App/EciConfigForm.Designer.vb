<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EciConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblExternalId = New System.Windows.Forms.Label()
        Me.ExternalId = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigECI()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CodOperadorExterno = New CapaUtil.TellaNoEditorTexto()
        Me.LblSecretId = New System.Windows.Forms.Label()
        Me.SecretId = New CapaUtil.TellaNoEditorTexto()
        Me.LblClientId = New System.Windows.Forms.Label()
        Me.ClientId = New CapaUtil.TellaNoEditorTexto()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ModoPruebas = New CapaUtil.TellaNoEditorCheck()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.URLOrders = New CapaUtil.TellaNoEditorTexto()
        Me.SegundosCancelar = New CapaUtil.TellaNoEditorNumerico()
        Me.ProcesoSincrono = New CapaUtil.TellaNoEditorCheck()
        Me.ActivarLog = New CapaUtil.TellaNoEditorCheck()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblUrlOrders = New System.Windows.Forms.Label()
        Me.URLAuth = New CapaUtil.TellaNoEditorTexto()
        Me.TerminalLinkLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.LblTerminal = New System.Windows.Forms.Label()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ExternalId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodOperadorExterno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecretId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientId, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.URLOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegundosCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.URLAuth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(799, 510)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(708, 278)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.LblExternalId)
        Me.GroupBox1.Controls.Add(Me.ExternalId)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.CodOperadorExterno)
        Me.GroupBox1.Controls.Add(Me.LblSecretId)
        Me.GroupBox1.Controls.Add(Me.SecretId)
        Me.GroupBox1.Controls.Add(Me.LblClientId)
        Me.GroupBox1.Controls.Add(Me.ClientId)
        Me.GroupBox1.Location = New System.Drawing.Point(25, 35)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(656, 189)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'LblExternalId
        '
        Me.LblExternalId.AutoSize = True
        Me.LblExternalId.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExternalId.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblExternalId.Location = New System.Drawing.Point(28, 136)
        Me.LblExternalId.Name = "LblExternalId"
        Me.LblExternalId.Size = New System.Drawing.Size(132, 15)
        Me.LblExternalId.TabIndex = 93
        Me.LblExternalId.Text = "External Id (matrícula)"
        '
        'ExternalId
        '
        Me.ExternalId.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBinding, "ExternalId", True))
        Me.ExternalId.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExternalId.Location = New System.Drawing.Point(184, 133)
        Me.ExternalId.Name = "ExternalId"
        Me.ExternalId.Size = New System.Drawing.Size(144, 22)
        Me.ExternalId.TabIndex = 94
        '
        'ConfigBinding
        '
        Me.ConfigBinding.DataMember = "Config_ECI"
        Me.ConfigBinding.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigECI"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(28, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 15)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "Código Operador Externo"
        '
        'CodOperadorExterno
        '
        Me.CodOperadorExterno.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBinding, "CodOperadorExterno", True))
        Me.CodOperadorExterno.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodOperadorExterno.Location = New System.Drawing.Point(184, 102)
        Me.CodOperadorExterno.Name = "CodOperadorExterno"
        Me.CodOperadorExterno.Size = New System.Drawing.Size(75, 22)
        Me.CodOperadorExterno.TabIndex = 92
        '
        'LblSecretId
        '
        Me.LblSecretId.AutoSize = True
        Me.LblSecretId.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSecretId.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblSecretId.Location = New System.Drawing.Point(28, 74)
        Me.LblSecretId.Name = "LblSecretId"
        Me.LblSecretId.Size = New System.Drawing.Size(58, 15)
        Me.LblSecretId.TabIndex = 89
        Me.LblSecretId.Text = "Secret Id"
        '
        'SecretId
        '
        Me.SecretId.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBinding, "SecretId", True))
        Me.SecretId.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecretId.Location = New System.Drawing.Point(184, 71)
        Me.SecretId.Name = "SecretId"
        Me.SecretId.Size = New System.Drawing.Size(275, 22)
        Me.SecretId.TabIndex = 90
        '
        'LblClientId
        '
        Me.LblClientId.AutoSize = True
        Me.LblClientId.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClientId.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblClientId.Location = New System.Drawing.Point(28, 43)
        Me.LblClientId.Name = "LblClientId"
        Me.LblClientId.Size = New System.Drawing.Size(52, 15)
        Me.LblClientId.TabIndex = 87
        Me.LblClientId.Text = "Client Id"
        '
        'ClientId
        '
        Me.ClientId.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBinding, "ClientId", True))
        Me.ClientId.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientId.Location = New System.Drawing.Point(184, 40)
        Me.ClientId.Name = "ClientId"
        Me.ClientId.Size = New System.Drawing.Size(275, 22)
        Me.ClientId.TabIndex = 88
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(708, 278)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.ModoPruebas)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.URLOrders)
        Me.GroupBox2.Controls.Add(Me.SegundosCancelar)
        Me.GroupBox2.Controls.Add(Me.ProcesoSincrono)
        Me.GroupBox2.Controls.Add(Me.ActivarLog)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.LblUrlOrders)
        Me.GroupBox2.Controls.Add(Me.URLAuth)
        Me.GroupBox2.Location = New System.Drawing.Point(25, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(656, 229)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'ModoPruebas
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.ModoPruebas.Appearance = Appearance7
        Me.ModoPruebas.BackColor = System.Drawing.Color.Transparent
        Me.ModoPruebas.BitAsociado = CType(0, Byte)
        Me.ModoPruebas.BloquearEdicion = False
        Me.ModoPruebas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBinding, "ModoPruebas", True))
        Me.ModoPruebas.Location = New System.Drawing.Point(31, 186)
        Me.ModoPruebas.Name = "ModoPruebas"
        Me.ModoPruebas.Size = New System.Drawing.Size(296, 20)
        Me.ModoPruebas.TabIndex = 453
        Me.ModoPruebas.Text = "Activar Modo Pruebas"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(28, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 15)
        Me.Label1.TabIndex = 451
        Me.Label1.Text = "URL Órdenes de Cobro"
        '
        'URLOrders
        '
        Me.URLOrders.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBinding, "URLOrders", True))
        Me.URLOrders.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.URLOrders.Location = New System.Drawing.Point(170, 94)
        Me.URLOrders.Name = "URLOrders"
        Me.URLOrders.Size = New System.Drawing.Size(460, 22)
        Me.URLOrders.TabIndex = 452
        '
        'SegundosCancelar
        '
        Me.SegundosCancelar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBinding, "SegundosCancelar", True))
        Me.SegundosCancelar.Location = New System.Drawing.Point(235, 124)
        Me.SegundosCancelar.Name = "SegundosCancelar"
        Me.SegundosCancelar.Size = New System.Drawing.Size(49, 22)
        Me.SegundosCancelar.TabIndex = 450
        Me.SegundosCancelar.Value = Nothing
        '
        'ProcesoSincrono
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.ProcesoSincrono.Appearance = Appearance11
        Me.ProcesoSincrono.BackColor = System.Drawing.Color.Transparent
        Me.ProcesoSincrono.BitAsociado = CType(0, Byte)
        Me.ProcesoSincrono.BloquearEdicion = False
        Me.ProcesoSincrono.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBinding, "ProcesoSincrono", True))
        Me.ProcesoSincrono.Location = New System.Drawing.Point(32, 156)
        Me.ProcesoSincrono.Name = "ProcesoSincrono"
        Me.ProcesoSincrono.Size = New System.Drawing.Size(392, 20)
        Me.ProcesoSincrono.TabIndex = 449
        Me.ProcesoSincrono.Text = "Proceso Síncrono (bloqueante y no cancelable)"
        '
        'ActivarLog
        '
        Appearance25.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance25.FontData.BoldAsString = "True"
        Appearance25.FontData.Name = "Arial"
        Appearance25.FontData.SizeInPoints = 9.0!
        Me.ActivarLog.Appearance = Appearance25
        Me.ActivarLog.BackColor = System.Drawing.Color.Transparent
        Me.ActivarLog.BitAsociado = CType(0, Byte)
        Me.ActivarLog.BloquearEdicion = False
        Me.ActivarLog.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBinding, "ActivarLog", True))
        Me.ActivarLog.Location = New System.Drawing.Point(32, 32)
        Me.ActivarLog.Name = "ActivarLog"
        Me.ActivarLog.Size = New System.Drawing.Size(296, 20)
        Me.ActivarLog.TabIndex = 448
        Me.ActivarLog.Text = "Activar Log"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(28, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(198, 15)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "Tiempo para cancelar (segundos)"
        '
        'LblUrlOrders
        '
        Me.LblUrlOrders.AutoSize = True
        Me.LblUrlOrders.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUrlOrders.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblUrlOrders.Location = New System.Drawing.Point(28, 65)
        Me.LblUrlOrders.Name = "LblUrlOrders"
        Me.LblUrlOrders.Size = New System.Drawing.Size(111, 15)
        Me.LblUrlOrders.TabIndex = 89
        Me.LblUrlOrders.Text = "URL Autenticación"
        '
        'URLAuth
        '
        Me.URLAuth.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBinding, "URLAuth", True))
        Me.URLAuth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.URLAuth.Location = New System.Drawing.Point(170, 62)
        Me.URLAuth.Name = "URLAuth"
        Me.URLAuth.Size = New System.Drawing.Size(460, 22)
        Me.URLAuth.TabIndex = 90
        '
        'TerminalLinkLabel
        '
        Me.TerminalLinkLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLinkLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLinkLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalLinkLabel.cfg02_TablaLectura = Nothing
        Me.TerminalLinkLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalLinkLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalLinkLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLinkLabel.Location = New System.Drawing.Point(219, 17)
        Me.TerminalLinkLabel.Name = "LAsociadoTerminal"
        Me.TerminalLinkLabel.Size = New System.Drawing.Size(461, 22)
        Me.TerminalLinkLabel.TabIndex = 84
        Me.TerminalLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalLinkLabel.UseMnemonic = False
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
        Me.BuscarTerminal.Location = New System.Drawing.Point(178, 17)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 22)
        Me.BuscarTerminal.TabIndex = 83
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'LblTerminal
        '
        Me.LblTerminal.AutoSize = True
        Me.LblTerminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTerminal.Location = New System.Drawing.Point(19, 21)
        Me.LblTerminal.Name = "LblTerminal"
        Me.LblTerminal.Size = New System.Drawing.Size(56, 15)
        Me.LblTerminal.TabIndex = 0
        Me.LblTerminal.Text = "Terminal"
        '
        'Terminal
        '
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBinding, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(101, 17)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(71, 22)
        Me.Terminal.TabIndex = 1
        Me.Terminal.Value = Nothing
        '
        'MainTabs
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance13
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance26.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance26.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance26.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance26.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance26.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance26
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance22
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Location = New System.Drawing.Point(19, 93)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(712, 304)
        Me.MainTabs.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Opciones Avanzadas"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(708, 278)
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HeaderPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderPanel.Controls.Add(Me.LblTerminal)
        Me.HeaderPanel.Controls.Add(Me.Terminal)
        Me.HeaderPanel.Controls.Add(Me.BuscarTerminal)
        Me.HeaderPanel.Controls.Add(Me.TerminalLinkLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(19, 16)
        Me.HeaderPanel.Name = "PanelCabecera"
        Me.HeaderPanel.Size = New System.Drawing.Size(708, 58)
        Me.HeaderPanel.TabIndex = 69
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.HeaderPanel)
        Me.Panel1.Controls.Add(Me.MainTabs)
        Me.Panel1.Location = New System.Drawing.Point(25, 57)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(749, 433)
        Me.Panel1.TabIndex = 70
        '
        'EciConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(799, 510)
        Me.Name = "FormConfigECI"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ExternalId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodOperadorExterno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecretId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientId, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.URLOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegundosCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.URLAuth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ConfigBinding As BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigECI
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TerminalLinkLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblTerminal As Label
    Friend WithEvents LblClientId As Label
    Friend WithEvents ClientId As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblExternalId As Label
    Friend WithEvents ExternalId As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label2 As Label
    Friend WithEvents CodOperadorExterno As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblSecretId As Label
    Friend WithEvents SecretId As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HeaderPanel As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents LblUrlOrders As Label
    Friend WithEvents URLAuth As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ActivarLog As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ProcesoSincrono As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SegundosCancelar As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As Label
    Friend WithEvents URLOrders As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ModoPruebas As CapaUtil.TellaNoEditorCheck
End Class
