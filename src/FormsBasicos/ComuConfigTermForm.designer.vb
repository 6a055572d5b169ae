<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ComuConfigTermForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.EmailSendTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos_Comunicaciones.DSConfigComuTerm()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SmtpSecurityOption = New CapaUtil.TellaNoEditorOption()
        Me.TipoSeguridadEntradaTellaNoEditorOption = New CapaUtil.TellaNoEditorOption()
        Me.umsk_PuertoSMTP = New CapaUtil.TellaNoEditorNumerico()
        Me.umsk_PuertoPOP3 = New CapaUtil.TellaNoEditorNumerico()
        Me.utxt_Email = New CapaUtil.TellaNoEditorTexto()
        Me.utxt_ServidorSMTP = New CapaUtil.TellaNoEditorTexto()
        Me.utxt_servidorPOP3 = New CapaUtil.TellaNoEditorTexto()
        Me.utxt_password_mail = New CapaUtil.TellaNoEditorTexto()
        Me.utxt_Usuariomail = New CapaUtil.TellaNoEditorTexto()
        Me.gp_opciones = New System.Windows.Forms.GroupBox()
        Me.utxt_PasswordAut = New CapaUtil.TellaNoEditorTexto()
        Me.utxt_UsuarioAut = New CapaUtil.TellaNoEditorTexto()
        Me.SmtpAuthOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UserAuthLabel = New System.Windows.Forms.Label()
        Me.PasswordAuthLabel = New System.Windows.Forms.Label()
        Me.TestMailButton = New System.Windows.Forms.Button()
        Me.uchk_opcavanzadas = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UserLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.Pop3ServerLabel = New System.Windows.Forms.Label()
        Me.Pop3PortLabel = New System.Windows.Forms.Label()
        Me.SmtpServerLabel = New System.Windows.Forms.Label()
        Me.SmtpPortLabel = New System.Windows.Forms.Label()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.FtpRemoteDirectoryEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.utxt_DirectorioFtp = New CapaUtil.TellaNoEditorTexto()
        Me.utxt_ServidorFtp = New CapaUtil.TellaNoEditorTexto()
        Me.utxt_password_ftp = New CapaUtil.TellaNoEditorTexto()
        Me.FtpUserEditor = New CapaUtil.TellaNoEditorTexto()
        Me.TestFtpButton = New System.Windows.Forms.Button()
        Me.FtpUserLabel = New System.Windows.Forms.Label()
        Me.FtpPasswordLabel = New System.Windows.Forms.Label()
        Me.FtpServerLabel = New System.Windows.Forms.Label()
        Me.FtpDirectoryLabel = New System.Windows.Forms.Label()
        Me.UnitTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.UnitRemoteDirectoryEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.UnitLocalDirectoryEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.ComuTabControl = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.zbusca_codigo = New CapaUtil.TellaNoBotonBuscador()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.opt_tipo = New CapaUtil.TellaNoEditorOption()
        Me.utxt_descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.umsk_codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.EmailSendTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SmtpSecurityOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoSeguridadEntradaTellaNoEditorOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.umsk_PuertoSMTP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.umsk_PuertoPOP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_Email, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_ServidorSMTP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_servidorPOP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_password_mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_Usuariomail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gp_opciones.SuspendLayout()
        CType(Me.utxt_PasswordAut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_UsuarioAut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmtpAuthOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.FtpRemoteDirectoryEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.utxt_DirectorioFtp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_ServidorFtp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_password_ftp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FtpUserEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UnitTabPage.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.UnitRemoteDirectoryEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.UnitLocalDirectoryEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComuTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ComuTabControl.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.opt_tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.umsk_codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(782, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(753, 522)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.EmailSendTextEditor)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 396)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(743, 120)
        Me.GroupBox4.TabIndex = 58
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Parámetros Envío"
        '
        'EmailSendTextEditor
        '
        Me.EmailSendTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "EmailRemoto", True))
        Me.EmailSendTextEditor.Location = New System.Drawing.Point(160, 49)
        Me.EmailSendTextEditor.Name = "utxt_EmailRemoto"
        Me.EmailSendTextEditor.Size = New System.Drawing.Size(552, 22)
        Me.EmailSendTextEditor.TabIndex = 56
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_ComuTerm"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DSConfigComuTerm"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(30, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 15)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "Email Envío"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.SmtpSecurityOption)
        Me.GroupBox1.Controls.Add(Me.TipoSeguridadEntradaTellaNoEditorOption)
        Me.GroupBox1.Controls.Add(Me.umsk_PuertoSMTP)
        Me.GroupBox1.Controls.Add(Me.umsk_PuertoPOP3)
        Me.GroupBox1.Controls.Add(Me.utxt_Email)
        Me.GroupBox1.Controls.Add(Me.utxt_ServidorSMTP)
        Me.GroupBox1.Controls.Add(Me.utxt_servidorPOP3)
        Me.GroupBox1.Controls.Add(Me.utxt_password_mail)
        Me.GroupBox1.Controls.Add(Me.utxt_Usuariomail)
        Me.GroupBox1.Controls.Add(Me.gp_opciones)
        Me.GroupBox1.Controls.Add(Me.TestMailButton)
        Me.GroupBox1.Controls.Add(Me.uchk_opcavanzadas)
        Me.GroupBox1.Controls.Add(Me.UserLabel)
        Me.GroupBox1.Controls.Add(Me.PasswordLabel)
        Me.GroupBox1.Controls.Add(Me.Pop3ServerLabel)
        Me.GroupBox1.Controls.Add(Me.Pop3PortLabel)
        Me.GroupBox1.Controls.Add(Me.SmtpServerLabel)
        Me.GroupBox1.Controls.Add(Me.SmtpPortLabel)
        Me.GroupBox1.Controls.Add(Me.EmailLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(743, 392)
        Me.GroupBox1.TabIndex = 57
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parámetros Recepción"
        '
        'SmtpSecurityOption
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Me.SmtpSecurityOption.Appearance = Appearance9
        Me.SmtpSecurityOption.BackColor = System.Drawing.Color.Transparent
        Me.SmtpSecurityOption.BloquearEdicion = False
        Me.SmtpSecurityOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SmtpSecurityOption.CheckedIndex = 0
        Me.SmtpSecurityOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "TipoSeguridadSalida", True))
        Me.SmtpSecurityOption.ItemAppearance = Appearance15
        ValueListItem7.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem7.DisplayText = "Conexión sin seguridad"
        ValueListItem8.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem8.DisplayText = "STARTTLS (587)"
        Me.SmtpSecurityOption.Items.Add(ValueListItem7)
        Me.SmtpSecurityOption.Items.Add(ValueListItem8)
        Me.SmtpSecurityOption.Location = New System.Drawing.Point(418, 110)
        Me.SmtpSecurityOption.Name = "TipoSeguridadSalidaTellaNoEditorOption"
        Me.SmtpSecurityOption.Size = New System.Drawing.Size(306, 18)
        Me.SmtpSecurityOption.TabIndex = 66
        Me.SmtpSecurityOption.Text = "Conexión sin seguridad"
        '
        'TipoSeguridadEntradaTellaNoEditorOption
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 9.0!
        Me.TipoSeguridadEntradaTellaNoEditorOption.Appearance = Appearance16
        Me.TipoSeguridadEntradaTellaNoEditorOption.BackColor = System.Drawing.Color.Transparent
        Me.TipoSeguridadEntradaTellaNoEditorOption.BloquearEdicion = False
        Me.TipoSeguridadEntradaTellaNoEditorOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TipoSeguridadEntradaTellaNoEditorOption.CheckedIndex = 0
        Me.TipoSeguridadEntradaTellaNoEditorOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "TipoSeguridadEntrada", True))
        Me.TipoSeguridadEntradaTellaNoEditorOption.ItemAppearance = Appearance17
        ValueListItem9.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem9.DisplayText = "Conexión sin seguridad"
        ValueListItem10.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem10.DisplayText = "SSL/TLS (995)"
        Me.TipoSeguridadEntradaTellaNoEditorOption.Items.Add(ValueListItem9)
        Me.TipoSeguridadEntradaTellaNoEditorOption.Items.Add(ValueListItem10)
        Me.TipoSeguridadEntradaTellaNoEditorOption.Location = New System.Drawing.Point(418, 82)
        Me.TipoSeguridadEntradaTellaNoEditorOption.Name = "TipoSeguridadEntradaTellaNoEditorOption"
        Me.TipoSeguridadEntradaTellaNoEditorOption.Size = New System.Drawing.Size(306, 19)
        Me.TipoSeguridadEntradaTellaNoEditorOption.TabIndex = 65
        Me.TipoSeguridadEntradaTellaNoEditorOption.Text = "Conexión sin seguridad"
        '
        'umsk_PuertoSMTP
        '
        Me.umsk_PuertoSMTP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PuertoSMTP", True))
        Me.umsk_PuertoSMTP.Location = New System.Drawing.Point(337, 177)
        Me.umsk_PuertoSMTP.Name = "umsk_PuertoSMTP"
        Me.umsk_PuertoSMTP.Size = New System.Drawing.Size(100, 22)
        Me.umsk_PuertoSMTP.TabIndex = 64
        Me.umsk_PuertoSMTP.Value = Nothing
        '
        'umsk_PuertoPOP3
        '
        Me.umsk_PuertoPOP3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PuertoPOP3", True))
        Me.umsk_PuertoPOP3.Location = New System.Drawing.Point(111, 177)
        Me.umsk_PuertoPOP3.Name = "umsk_PuertoPOP3"
        Me.umsk_PuertoPOP3.Size = New System.Drawing.Size(100, 22)
        Me.umsk_PuertoPOP3.TabIndex = 63
        Me.umsk_PuertoPOP3.Value = Nothing
        '
        'utxt_Email
        '
        Me.utxt_Email.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Email", True))
        Me.utxt_Email.Location = New System.Drawing.Point(96, 136)
        Me.utxt_Email.Name = "utxt_Email"
        Me.utxt_Email.Size = New System.Drawing.Size(315, 22)
        Me.utxt_Email.TabIndex = 62
        '
        'utxt_ServidorSMTP
        '
        Me.utxt_ServidorSMTP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ServidorSMTP", True))
        Me.utxt_ServidorSMTP.Location = New System.Drawing.Point(96, 108)
        Me.utxt_ServidorSMTP.Name = "utxt_ServidorSMTP"
        Me.utxt_ServidorSMTP.Size = New System.Drawing.Size(315, 22)
        Me.utxt_ServidorSMTP.TabIndex = 61
        '
        'utxt_servidorPOP3
        '
        Me.utxt_servidorPOP3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ServidorPOP3", True))
        Me.utxt_servidorPOP3.Location = New System.Drawing.Point(96, 80)
        Me.utxt_servidorPOP3.Name = "utxt_servidorPOP3"
        Me.utxt_servidorPOP3.Size = New System.Drawing.Size(315, 22)
        Me.utxt_servidorPOP3.TabIndex = 60
        '
        'utxt_password_mail
        '
        Me.utxt_password_mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Password", True))
        Me.utxt_password_mail.Location = New System.Drawing.Point(96, 52)
        Me.utxt_password_mail.Name = "utxt_password_mail"
        Me.utxt_password_mail.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.utxt_password_mail.Size = New System.Drawing.Size(315, 22)
        Me.utxt_password_mail.TabIndex = 59
        '
        'utxt_Usuariomail
        '
        Me.utxt_Usuariomail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Usuario", True))
        Me.utxt_Usuariomail.Location = New System.Drawing.Point(96, 24)
        Me.utxt_Usuariomail.Name = "utxt_Usuariomail"
        Me.utxt_Usuariomail.Size = New System.Drawing.Size(315, 22)
        Me.utxt_Usuariomail.TabIndex = 58
        '
        'gp_opciones
        '
        Me.gp_opciones.Controls.Add(Me.utxt_PasswordAut)
        Me.gp_opciones.Controls.Add(Me.utxt_UsuarioAut)
        Me.gp_opciones.Controls.Add(Me.SmtpAuthOptionSet)
        Me.gp_opciones.Controls.Add(Me.UserAuthLabel)
        Me.gp_opciones.Controls.Add(Me.PasswordAuthLabel)
        Me.gp_opciones.Location = New System.Drawing.Point(22, 252)
        Me.gp_opciones.Name = "gp_opciones"
        Me.gp_opciones.Size = New System.Drawing.Size(684, 116)
        Me.gp_opciones.TabIndex = 57
        Me.gp_opciones.TabStop = False
        '
        'utxt_PasswordAut
        '
        Me.utxt_PasswordAut.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PasswordAut", True))
        Me.utxt_PasswordAut.Location = New System.Drawing.Point(497, 61)
        Me.utxt_PasswordAut.Name = "utxt_PasswordAut"
        Me.utxt_PasswordAut.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.utxt_PasswordAut.Size = New System.Drawing.Size(164, 22)
        Me.utxt_PasswordAut.TabIndex = 57
        '
        'utxt_UsuarioAut
        '
        Me.utxt_UsuarioAut.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "UsuarioAut", True))
        Me.utxt_UsuarioAut.Location = New System.Drawing.Point(497, 34)
        Me.utxt_UsuarioAut.Name = "utxt_UsuarioAut"
        Me.utxt_UsuarioAut.Size = New System.Drawing.Size(164, 22)
        Me.utxt_UsuarioAut.TabIndex = 56
        '
        'SmtpAuthOptionSet
        '
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.SmtpAuthOptionSet.Appearance = Appearance12
        Me.SmtpAuthOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SmtpAuthOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SmtpAut", True))
        Appearance13.FontData.BoldAsString = "True"
        Me.SmtpAuthOptionSet.ItemAppearance = Appearance13
        ValueListItem5.DataValue = 0
        ValueListItem5.DisplayText = "El servidor Smtp NO require autenticación"
        ValueListItem6.DataValue = 1
        ValueListItem6.DisplayText = "Usar la configuración actual"
        ValueListItem11.DataValue = 2
        ValueListItem11.DisplayText = "Usar este nombre de usuario y password"
        Me.SmtpAuthOptionSet.Items.Add(ValueListItem5)
        Me.SmtpAuthOptionSet.Items.Add(ValueListItem6)
        Me.SmtpAuthOptionSet.Items.Add(ValueListItem11)
        Me.SmtpAuthOptionSet.ItemSpacingHorizontal = 5
        Me.SmtpAuthOptionSet.ItemSpacingVertical = 10
        Me.SmtpAuthOptionSet.Location = New System.Drawing.Point(24, 20)
        Me.SmtpAuthOptionSet.Name = "uopt_smtpavan"
        Me.SmtpAuthOptionSet.Size = New System.Drawing.Size(276, 76)
        Me.SmtpAuthOptionSet.TabIndex = 55
        '
        'UserAuthLabel
        '
        Me.UserAuthLabel.AutoSize = True
        Me.UserAuthLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserAuthLabel.Location = New System.Drawing.Point(401, 38)
        Me.UserAuthLabel.Name = "UsuarioAutLabel"
        Me.UserAuthLabel.Size = New System.Drawing.Size(51, 15)
        Me.UserAuthLabel.TabIndex = 22
        Me.UserAuthLabel.Text = "Usuario"
        '
        'PasswordAuthLabel
        '
        Me.PasswordAuthLabel.AutoSize = True
        Me.PasswordAuthLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordAuthLabel.Location = New System.Drawing.Point(401, 65)
        Me.PasswordAuthLabel.Name = "PasswordAutLabel"
        Me.PasswordAuthLabel.Size = New System.Drawing.Size(65, 15)
        Me.PasswordAuthLabel.TabIndex = 24
        Me.PasswordAuthLabel.Text = "Password"
        '
        'TestMailButton
        '
        Me.TestMailButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestMailButton.Location = New System.Drawing.Point(570, 221)
        Me.TestMailButton.Name = "btn_probar_mail"
        Me.TestMailButton.Size = New System.Drawing.Size(136, 26)
        Me.TestMailButton.TabIndex = 56
        Me.TestMailButton.Text = "Probar Conexión"
        Me.TestMailButton.UseVisualStyleBackColor = True
        '
        'uchk_opcavanzadas
        '
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.uchk_opcavanzadas.Appearance = Appearance14
        Me.uchk_opcavanzadas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.uchk_opcavanzadas.Location = New System.Drawing.Point(24, 223)
        Me.uchk_opcavanzadas.Name = "uchk_opcavanzadas"
        Me.uchk_opcavanzadas.Size = New System.Drawing.Size(188, 23)
        Me.uchk_opcavanzadas.TabIndex = 53
        Me.uchk_opcavanzadas.Text = "Opciones Avanzadas"
        '
        'UserLabel
        '
        Me.UserLabel.AutoSize = True
        Me.UserLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel.Location = New System.Drawing.Point(19, 28)
        Me.UserLabel.Name = "UsuarioLabel"
        Me.UserLabel.Size = New System.Drawing.Size(51, 15)
        Me.UserLabel.TabIndex = 6
        Me.UserLabel.Text = "Usuario"
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.Location = New System.Drawing.Point(19, 56)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(65, 15)
        Me.PasswordLabel.TabIndex = 8
        Me.PasswordLabel.Text = "Password"
        '
        'Pop3ServerLabel
        '
        Me.Pop3ServerLabel.AutoSize = True
        Me.Pop3ServerLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pop3ServerLabel.Location = New System.Drawing.Point(21, 84)
        Me.Pop3ServerLabel.Name = "ServidorPop3Label"
        Me.Pop3ServerLabel.Size = New System.Drawing.Size(39, 15)
        Me.Pop3ServerLabel.TabIndex = 10
        Me.Pop3ServerLabel.Text = "POP3"
        '
        'Pop3PortLabel
        '
        Me.Pop3PortLabel.AutoSize = True
        Me.Pop3PortLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pop3PortLabel.Location = New System.Drawing.Point(21, 181)
        Me.Pop3PortLabel.Name = "PuertoPop3Label"
        Me.Pop3PortLabel.Size = New System.Drawing.Size(80, 15)
        Me.Pop3PortLabel.TabIndex = 12
        Me.Pop3PortLabel.Text = "Puerto POP3"
        '
        'SmtpServerLabel
        '
        Me.SmtpServerLabel.AutoSize = True
        Me.SmtpServerLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmtpServerLabel.Location = New System.Drawing.Point(19, 112)
        Me.SmtpServerLabel.Name = "ServidorSmtpLabel"
        Me.SmtpServerLabel.Size = New System.Drawing.Size(40, 15)
        Me.SmtpServerLabel.TabIndex = 14
        Me.SmtpServerLabel.Text = "SMTP"
        '
        'SmtpPortLabel
        '
        Me.SmtpPortLabel.AutoSize = True
        Me.SmtpPortLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmtpPortLabel.Location = New System.Drawing.Point(233, 181)
        Me.SmtpPortLabel.Name = "PuertoSmtpLabel"
        Me.SmtpPortLabel.Size = New System.Drawing.Size(81, 15)
        Me.SmtpPortLabel.TabIndex = 16
        Me.SmtpPortLabel.Text = "Puerto SMTP"
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLabel.Location = New System.Drawing.Point(19, 140)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(38, 15)
        Me.EmailLabel.TabIndex = 18
        Me.EmailLabel.Text = "Email"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox5)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(753, 522)
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.FtpRemoteDirectoryEditor)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 336)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(745, 182)
        Me.GroupBox5.TabIndex = 59
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Parámetros Envío"
        '
        'FtpRemoteDirectoryEditor
        '
        Me.FtpRemoteDirectoryEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "DirectorioFTPRemoto", True))
        Me.FtpRemoteDirectoryEditor.Location = New System.Drawing.Point(185, 80)
        Me.FtpRemoteDirectoryEditor.Name = "utxt_DirectorioFtpRemoto"
        Me.FtpRemoteDirectoryEditor.Size = New System.Drawing.Size(527, 22)
        Me.FtpRemoteDirectoryEditor.TabIndex = 30
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(116, 15)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Directorio Ftp Envío"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.utxt_DirectorioFtp)
        Me.GroupBox2.Controls.Add(Me.utxt_ServidorFtp)
        Me.GroupBox2.Controls.Add(Me.utxt_password_ftp)
        Me.GroupBox2.Controls.Add(Me.FtpUserEditor)
        Me.GroupBox2.Controls.Add(Me.TestFtpButton)
        Me.GroupBox2.Controls.Add(Me.FtpUserLabel)
        Me.GroupBox2.Controls.Add(Me.FtpPasswordLabel)
        Me.GroupBox2.Controls.Add(Me.FtpServerLabel)
        Me.GroupBox2.Controls.Add(Me.FtpDirectoryLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(745, 332)
        Me.GroupBox2.TabIndex = 58
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Parámetros Recepción"
        '
        'utxt_DirectorioFtp
        '
        Me.utxt_DirectorioFtp.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "DirectorioFTP", True))
        Me.utxt_DirectorioFtp.Location = New System.Drawing.Point(185, 185)
        Me.utxt_DirectorioFtp.Name = "utxt_DirectorioFtp"
        Me.utxt_DirectorioFtp.Size = New System.Drawing.Size(526, 22)
        Me.utxt_DirectorioFtp.TabIndex = 61
        '
        'utxt_ServidorFtp
        '
        Me.utxt_ServidorFtp.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ServidorFTP", True))
        Me.utxt_ServidorFtp.Location = New System.Drawing.Point(185, 146)
        Me.utxt_ServidorFtp.Name = "utxt_ServidorFtp"
        Me.utxt_ServidorFtp.Size = New System.Drawing.Size(527, 22)
        Me.utxt_ServidorFtp.TabIndex = 60
        '
        'utxt_password_ftp
        '
        Me.utxt_password_ftp.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PasswordFTP", True))
        Me.utxt_password_ftp.Location = New System.Drawing.Point(185, 107)
        Me.utxt_password_ftp.Name = "utxt_password_ftp"
        Me.utxt_password_ftp.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.utxt_password_ftp.Size = New System.Drawing.Size(295, 22)
        Me.utxt_password_ftp.TabIndex = 59
        '
        'FtpUserEditor
        '
        Me.FtpUserEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "UsuarioFTP", True))
        Me.FtpUserEditor.Location = New System.Drawing.Point(185, 68)
        Me.FtpUserEditor.Name = "utxt_Usuario_ftp"
        Me.FtpUserEditor.Size = New System.Drawing.Size(295, 22)
        Me.FtpUserEditor.TabIndex = 58
        '
        'TestFtpButton
        '
        Me.TestFtpButton.Location = New System.Drawing.Point(548, 226)
        Me.TestFtpButton.Name = "btn_probar_ftp"
        Me.TestFtpButton.Size = New System.Drawing.Size(164, 38)
        Me.TestFtpButton.TabIndex = 57
        Me.TestFtpButton.Text = "Probar Conexión"
        Me.TestFtpButton.UseVisualStyleBackColor = True
        '
        'FtpUserLabel
        '
        Me.FtpUserLabel.AutoSize = True
        Me.FtpUserLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FtpUserLabel.Location = New System.Drawing.Point(32, 70)
        Me.FtpUserLabel.Name = "UsuarioLabel1"
        Me.FtpUserLabel.Size = New System.Drawing.Size(51, 15)
        Me.FtpUserLabel.TabIndex = 6
        Me.FtpUserLabel.Text = "Usuario"
        '
        'FtpPasswordLabel
        '
        Me.FtpPasswordLabel.AutoSize = True
        Me.FtpPasswordLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FtpPasswordLabel.Location = New System.Drawing.Point(32, 109)
        Me.FtpPasswordLabel.Name = "PasswordLabel1"
        Me.FtpPasswordLabel.Size = New System.Drawing.Size(65, 15)
        Me.FtpPasswordLabel.TabIndex = 8
        Me.FtpPasswordLabel.Text = "Password"
        '
        'FtpServerLabel
        '
        Me.FtpServerLabel.AutoSize = True
        Me.FtpServerLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FtpServerLabel.Location = New System.Drawing.Point(32, 148)
        Me.FtpServerLabel.Name = "ServidorFtpLabel1"
        Me.FtpServerLabel.Size = New System.Drawing.Size(75, 15)
        Me.FtpServerLabel.TabIndex = 26
        Me.FtpServerLabel.Text = "Servidor Ftp"
        '
        'FtpDirectoryLabel
        '
        Me.FtpDirectoryLabel.AutoSize = True
        Me.FtpDirectoryLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FtpDirectoryLabel.Location = New System.Drawing.Point(32, 187)
        Me.FtpDirectoryLabel.Name = "DirectorioFtpLabel1"
        Me.FtpDirectoryLabel.Size = New System.Drawing.Size(146, 15)
        Me.FtpDirectoryLabel.TabIndex = 28
        Me.FtpDirectoryLabel.Text = "Directorio Ftp Recepción"
        '
        'UnitTabPage
        '
        Me.UnitTabPage.Controls.Add(Me.GroupBox7)
        Me.UnitTabPage.Controls.Add(Me.GroupBox6)
        Me.UnitTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.UnitTabPage.Name = "UltraTabPageControl3"
        Me.UnitTabPage.Size = New System.Drawing.Size(753, 522)
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.UnitRemoteDirectoryEditor)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 201)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(741, 315)
        Me.GroupBox7.TabIndex = 59
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Parámetros Envío"
        '
        'UnitRemoteDirectoryEditor
        '
        Me.UnitRemoteDirectoryEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "DirectorioRemoto", True))
        Me.UnitRemoteDirectoryEditor.Location = New System.Drawing.Point(153, 49)
        Me.UnitRemoteDirectoryEditor.Name = "utxt_directorio_remoto_unidad"
        Me.UnitRemoteDirectoryEditor.Size = New System.Drawing.Size(546, 22)
        Me.UnitRemoteDirectoryEditor.TabIndex = 62
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(23, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 15)
        Me.Label6.TabIndex = 61
        Me.Label6.Text = "Directorio Envío"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.UnitLocalDirectoryEditor)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(741, 197)
        Me.GroupBox6.TabIndex = 58
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Parámetros Recepción"
        '
        'UnitLocalDirectoryEditor
        '
        Me.UnitLocalDirectoryEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "DirectorioLocal", True))
        Me.UnitLocalDirectoryEditor.Location = New System.Drawing.Point(165, 87)
        Me.UnitLocalDirectoryEditor.Name = "utxt_directorio_local"
        Me.UnitLocalDirectoryEditor.Size = New System.Drawing.Size(546, 22)
        Me.UnitLocalDirectoryEditor.TabIndex = 61
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(33, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 15)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "Directorio Recepción"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(12, 18)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 53
        Me.CodigoLabel.Text = "Código"
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(12, 50)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 55
        Me.DescripcionLabel.Text = "Descripción"
        '
        'ComuTabControl
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Me.ComuTabControl.ActiveTabAppearance = Appearance2
        Me.ComuTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance10.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ComuTabControl.Appearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance11.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance11.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance11.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ComuTabControl.ClientAreaAppearance = Appearance11
        Me.ComuTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.ComuTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.ComuTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.ComuTabControl.Controls.Add(Me.UnitTabPage)
        Me.ComuTabControl.Location = New System.Drawing.Point(6, 96)
        Me.ComuTabControl.Name = "ut_comu"
        Me.ComuTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.ComuTabControl.Size = New System.Drawing.Size(757, 548)
        Me.ComuTabControl.TabIndex = 30
        UltraTab1.Key = "mail"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Correo Electrónico (Mail)"
        UltraTab2.Key = "ftp"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Transferencia Ficheros (Ftp)"
        UltraTab3.Key = "unidad"
        UltraTab3.TabPage = Me.UnitTabPage
        UltraTab3.Text = "Unidad"
        Me.ComuTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.ComuTabControl.TabStop = False
        Me.ComuTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(753, 522)
        '
        'zbusca_codigo
        '
        Me.zbusca_codigo.CausesValidation = False
        Me.zbusca_codigo.Cfg01_ControlEnlace = Nothing
        Me.zbusca_codigo.Cfg02_TablaSQL = Nothing
        Me.zbusca_codigo.Cfg03_ColumnasSQL = "*"
        Me.zbusca_codigo.Cfg04_WhereSQL = ""
        Me.zbusca_codigo.Cfg05_OrderBySQL = ""
        Me.zbusca_codigo.Cfg06_Enlazado_A_Clave = False
        Me.zbusca_codigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zbusca_codigo.Location = New System.Drawing.Point(186, 14)
        Me.zbusca_codigo.Name = "zbusca_codigo"
        Me.zbusca_codigo.Size = New System.Drawing.Size(35, 22)
        Me.zbusca_codigo.TabIndex = 57
        Me.zbusca_codigo.TabStop = False
        Me.zbusca_codigo.Text = "..."
        Me.zbusca_codigo.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.opt_tipo)
        Me.Panel1.Controls.Add(Me.utxt_descripcion)
        Me.Panel1.Controls.Add(Me.umsk_codigo)
        Me.Panel1.Controls.Add(Me.CodigoLabel)
        Me.Panel1.Controls.Add(Me.zbusca_codigo)
        Me.Panel1.Controls.Add(Me.DescripcionLabel)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(757, 84)
        Me.Panel1.TabIndex = 59
        '
        'opt_tipo
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Me.opt_tipo.Appearance = Appearance18
        Me.opt_tipo.BackColor = System.Drawing.Color.Transparent
        Me.opt_tipo.BloquearEdicion = False
        Me.opt_tipo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.opt_tipo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Tipo", True))
        Me.opt_tipo.ItemAppearance = Appearance19
        ValueListItem13.DataValue = CType(1, Short)
        ValueListItem13.DisplayText = "Correo Electrónico (Mail)"
        ValueListItem14.DataValue = CType(2, Short)
        ValueListItem14.DisplayText = "Transferencia Ficheros (FTP)"
        ValueListItem15.DataValue = CType(3, Short)
        ValueListItem15.DisplayText = "Unidad"
        Me.opt_tipo.Items.Add(ValueListItem13)
        Me.opt_tipo.Items.Add(ValueListItem14)
        Me.opt_tipo.Items.Add(ValueListItem15)
        Me.opt_tipo.ItemSpacingVertical = 5
        Me.opt_tipo.Location = New System.Drawing.Point(555, 13)
        Me.opt_tipo.Name = "opt_tipo"
        Me.opt_tipo.Size = New System.Drawing.Size(185, 57)
        Me.opt_tipo.TabIndex = 60
        '
        'utxt_descripcion
        '
        Me.utxt_descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Descripcion", True))
        Me.utxt_descripcion.Location = New System.Drawing.Point(96, 46)
        Me.utxt_descripcion.Name = "utxt_descripcion"
        Me.utxt_descripcion.Size = New System.Drawing.Size(432, 22)
        Me.utxt_descripcion.TabIndex = 59
        '
        'umsk_codigo
        '
        Me.umsk_codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.umsk_codigo.Location = New System.Drawing.Point(96, 14)
        Me.umsk_codigo.Name = "umsk_codigo"
        Me.umsk_codigo.Size = New System.Drawing.Size(84, 22)
        Me.umsk_codigo.TabIndex = 58
        Me.umsk_codigo.Value = Nothing
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.ComuTabControl)
        Me.Panel2.Location = New System.Drawing.Point(6, 47)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(769, 651)
        Me.Panel2.TabIndex = 60
        '
        'FormComuconfigTerm
        '
        Me.ClientSize = New System.Drawing.Size(782, 704)
        Me.Name = "FormComuconfigTerm"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.EmailSendTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SmtpSecurityOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoSeguridadEntradaTellaNoEditorOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.umsk_PuertoSMTP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.umsk_PuertoPOP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_Email, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_ServidorSMTP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_servidorPOP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_password_mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_Usuariomail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gp_opciones.ResumeLayout(False)
        Me.gp_opciones.PerformLayout()
        CType(Me.utxt_PasswordAut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_UsuarioAut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmtpAuthOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.FtpRemoteDirectoryEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.utxt_DirectorioFtp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_ServidorFtp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_password_ftp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FtpUserEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UnitTabPage.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.UnitRemoteDirectoryEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.UnitLocalDirectoryEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComuTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ComuTabControl.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.opt_tipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.umsk_codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComuTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents uchk_opcavanzadas As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents SmtpAuthOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents TestMailButton As System.Windows.Forms.Button
    Friend WithEvents zbusca_codigo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TestFtpButton As System.Windows.Forms.Button
    Friend WithEvents gp_opciones As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents UnitTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents utxt_descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos_Comunicaciones.DSConfigComuTerm
    Friend WithEvents umsk_codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents utxt_password_mail As CapaUtil.TellaNoEditorTexto
    Friend WithEvents utxt_Usuariomail As CapaUtil.TellaNoEditorTexto
    Friend WithEvents utxt_Email As CapaUtil.TellaNoEditorTexto
    Friend WithEvents utxt_ServidorSMTP As CapaUtil.TellaNoEditorTexto
    Friend WithEvents utxt_servidorPOP3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents umsk_PuertoSMTP As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents umsk_PuertoPOP3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents utxt_PasswordAut As CapaUtil.TellaNoEditorTexto
    Friend WithEvents utxt_UsuarioAut As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EmailSendTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents FtpRemoteDirectoryEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents utxt_DirectorioFtp As CapaUtil.TellaNoEditorTexto
    Friend WithEvents utxt_ServidorFtp As CapaUtil.TellaNoEditorTexto
    Friend WithEvents utxt_password_ftp As CapaUtil.TellaNoEditorTexto
    Friend WithEvents FtpUserEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UnitRemoteDirectoryEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UnitLocalDirectoryEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents opt_tipo As CapaUtil.TellaNoEditorOption
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents Pop3ServerLabel As System.Windows.Forms.Label
    Friend WithEvents Pop3PortLabel As System.Windows.Forms.Label
    Friend WithEvents SmtpServerLabel As System.Windows.Forms.Label
    Friend WithEvents SmtpPortLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents UserAuthLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordAuthLabel As System.Windows.Forms.Label
    Friend WithEvents FtpUserLabel As System.Windows.Forms.Label
    Friend WithEvents FtpPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents FtpServerLabel As System.Windows.Forms.Label
    Friend WithEvents FtpDirectoryLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SmtpSecurityOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents TipoSeguridadEntradaTellaNoEditorOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Panel2 As Panel
End Class
