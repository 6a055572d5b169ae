<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ComuConfigPdfForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UserLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.Pop3ServerLabel = New System.Windows.Forms.Label()
        Me.Pop3PortLabel = New System.Windows.Forms.Label()
        Me.SmtpServerLabel = New System.Windows.Forms.Label()
        Me.SmtpPortLabel = New System.Windows.Forms.Label()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.AuthUserLabel = New System.Windows.Forms.Label()
        Me.AuthPasswordLabel = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SmtpSecurityOption = New CapaUtil.TellaNoEditorOption()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos_Comunicaciones.DsConfigComuPDF()
        Me.TipoSeguridadEntradaTellaNoEditorOption = New CapaUtil.TellaNoEditorOption()
        Me.gp_opciones = New System.Windows.Forms.GroupBox()
        Me.utxt_PasswordAut = New CapaUtil.TellaNoEditorTexto()
        Me.utxt_UsuarioAut = New CapaUtil.TellaNoEditorTexto()
        Me.SmtpAuthOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.TestConnectionButton = New System.Windows.Forms.Button()
        Me.uchk_opcavanzadas = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.utxt_Email = New CapaUtil.TellaNoEditorTexto()
        Me.umsk_PuertoSMTP = New CapaUtil.TellaNoEditorNumerico()
        Me.utxt_ServidorSMTP = New CapaUtil.TellaNoEditorTexto()
        Me.umsk_PuertoPOP3 = New CapaUtil.TellaNoEditorNumerico()
        Me.utxt_Usuariomail = New CapaUtil.TellaNoEditorTexto()
        Me.utxt_servidorPOP3 = New CapaUtil.TellaNoEditorTexto()
        Me.utxt_password_mail = New CapaUtil.TellaNoEditorTexto()
        Me.zbusca_codigo = New CapaUtil.TellaNoBotonBuscador()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.umsk_codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.utxt_descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SmtpSecurityOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoSeguridadEntradaTellaNoEditorOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gp_opciones.SuspendLayout()
        CType(Me.utxt_PasswordAut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_UsuarioAut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmtpAuthOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_Email, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.umsk_PuertoSMTP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_ServidorSMTP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.umsk_PuertoPOP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_Usuariomail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_servidorPOP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_password_mail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.umsk_codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(782, 539)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        '
        'UserLabel
        '
        Me.UserLabel.AutoSize = True
        Me.UserLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel.Location = New System.Drawing.Point(19, 33)
        Me.UserLabel.Name = "UsuarioLabel"
        Me.UserLabel.Size = New System.Drawing.Size(51, 15)
        Me.UserLabel.TabIndex = 6
        Me.UserLabel.Text = "Usuario"
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.Location = New System.Drawing.Point(19, 59)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(65, 15)
        Me.PasswordLabel.TabIndex = 8
        Me.PasswordLabel.Text = "Password"
        '
        'Pop3ServerLabel
        '
        Me.Pop3ServerLabel.AutoSize = True
        Me.Pop3ServerLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pop3ServerLabel.Location = New System.Drawing.Point(20, 85)
        Me.Pop3ServerLabel.Name = "ServidorPop3Label"
        Me.Pop3ServerLabel.Size = New System.Drawing.Size(39, 15)
        Me.Pop3ServerLabel.TabIndex = 10
        Me.Pop3ServerLabel.Text = "POP3"
        '
        'Pop3PortLabel
        '
        Me.Pop3PortLabel.AutoSize = True
        Me.Pop3PortLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pop3PortLabel.Location = New System.Drawing.Point(278, 176)
        Me.Pop3PortLabel.Name = "PuertoPop3Label"
        Me.Pop3PortLabel.Size = New System.Drawing.Size(80, 15)
        Me.Pop3PortLabel.TabIndex = 12
        Me.Pop3PortLabel.Text = "Puerto POP3"
        '
        'SmtpServerLabel
        '
        Me.SmtpServerLabel.AutoSize = True
        Me.SmtpServerLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmtpServerLabel.Location = New System.Drawing.Point(19, 111)
        Me.SmtpServerLabel.Name = "ServidorSmtpLabel"
        Me.SmtpServerLabel.Size = New System.Drawing.Size(40, 15)
        Me.SmtpServerLabel.TabIndex = 14
        Me.SmtpServerLabel.Text = "SMTP"
        '
        'SmtpPortLabel
        '
        Me.SmtpPortLabel.AutoSize = True
        Me.SmtpPortLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmtpPortLabel.Location = New System.Drawing.Point(519, 176)
        Me.SmtpPortLabel.Name = "PuertoSmtpLabel"
        Me.SmtpPortLabel.Size = New System.Drawing.Size(81, 15)
        Me.SmtpPortLabel.TabIndex = 16
        Me.SmtpPortLabel.Text = "Puerto SMTP"
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLabel.Location = New System.Drawing.Point(19, 137)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(38, 15)
        Me.EmailLabel.TabIndex = 18
        Me.EmailLabel.Text = "Email"
        '
        'AuthUserLabel
        '
        Me.AuthUserLabel.AutoSize = True
        Me.AuthUserLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuthUserLabel.Location = New System.Drawing.Point(401, 34)
        Me.AuthUserLabel.Name = "UsuarioAutLabel"
        Me.AuthUserLabel.Size = New System.Drawing.Size(51, 15)
        Me.AuthUserLabel.TabIndex = 22
        Me.AuthUserLabel.Text = "Usuario"
        '
        'AuthPasswordLabel
        '
        Me.AuthPasswordLabel.AutoSize = True
        Me.AuthPasswordLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuthPasswordLabel.Location = New System.Drawing.Point(401, 61)
        Me.AuthPasswordLabel.Name = "PasswordAutLabel"
        Me.AuthPasswordLabel.Size = New System.Drawing.Size(65, 15)
        Me.AuthPasswordLabel.TabIndex = 24
        Me.AuthPasswordLabel.Text = "Password"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(12, 19)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 53
        Me.CodigoLabel.Text = "Código"
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(228, 19)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 55
        Me.DescripcionLabel.Text = "Descripción"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.SmtpSecurityOption)
        Me.GroupBox1.Controls.Add(Me.TipoSeguridadEntradaTellaNoEditorOption)
        Me.GroupBox1.Controls.Add(Me.gp_opciones)
        Me.GroupBox1.Controls.Add(Me.TestConnectionButton)
        Me.GroupBox1.Controls.Add(Me.uchk_opcavanzadas)
        Me.GroupBox1.Controls.Add(Me.UserLabel)
        Me.GroupBox1.Controls.Add(Me.PasswordLabel)
        Me.GroupBox1.Controls.Add(Me.utxt_Email)
        Me.GroupBox1.Controls.Add(Me.Pop3ServerLabel)
        Me.GroupBox1.Controls.Add(Me.Pop3PortLabel)
        Me.GroupBox1.Controls.Add(Me.umsk_PuertoSMTP)
        Me.GroupBox1.Controls.Add(Me.SmtpServerLabel)
        Me.GroupBox1.Controls.Add(Me.utxt_ServidorSMTP)
        Me.GroupBox1.Controls.Add(Me.umsk_PuertoPOP3)
        Me.GroupBox1.Controls.Add(Me.SmtpPortLabel)
        Me.GroupBox1.Controls.Add(Me.EmailLabel)
        Me.GroupBox1.Controls.Add(Me.utxt_Usuariomail)
        Me.GroupBox1.Controls.Add(Me.utxt_servidorPOP3)
        Me.GroupBox1.Controls.Add(Me.utxt_password_mail)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(742, 402)
        Me.GroupBox1.TabIndex = 57
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parámetros Recepción"
        '
        'SmtpSecurityOption
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.SmtpSecurityOption.Appearance = Appearance1
        Me.SmtpSecurityOption.BackColor = System.Drawing.Color.Transparent
        Me.SmtpSecurityOption.BloquearEdicion = False
        Me.SmtpSecurityOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SmtpSecurityOption.CheckedIndex = 0
        Me.SmtpSecurityOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "TipoSeguridadSalida", True))
        Me.SmtpSecurityOption.ItemAppearance = Appearance2
        ValueListItem1.DataValue = CType(0D, Decimal)
        ValueListItem1.DisplayText = "Conexión sin seguridad"
        ValueListItem2.DataValue = CType(1D, Decimal)
        ValueListItem2.DisplayText = "STARTTLS (587)"
        Me.SmtpSecurityOption.Items.Add(ValueListItem1)
        Me.SmtpSecurityOption.Items.Add(ValueListItem2)
        Me.SmtpSecurityOption.Location = New System.Drawing.Point(417, 114)
        Me.SmtpSecurityOption.Name = "TipoSeguridadSalidaTellaNoEditorOption"
        Me.SmtpSecurityOption.Size = New System.Drawing.Size(306, 18)
        Me.SmtpSecurityOption.TabIndex = 72
        Me.SmtpSecurityOption.Text = "Conexión sin seguridad"
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_ComuPDF"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigComuPDF"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TipoSeguridadEntradaTellaNoEditorOption
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.TipoSeguridadEntradaTellaNoEditorOption.Appearance = Appearance3
        Me.TipoSeguridadEntradaTellaNoEditorOption.BackColor = System.Drawing.Color.Transparent
        Me.TipoSeguridadEntradaTellaNoEditorOption.BloquearEdicion = False
        Me.TipoSeguridadEntradaTellaNoEditorOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TipoSeguridadEntradaTellaNoEditorOption.CheckedIndex = 0
        Me.TipoSeguridadEntradaTellaNoEditorOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "TipoSeguridadEntrada", True))
        Me.TipoSeguridadEntradaTellaNoEditorOption.ItemAppearance = Appearance4
        ValueListItem3.DataValue = CType(0D, Decimal)
        ValueListItem3.DisplayText = "Conexión sin seguridad"
        ValueListItem4.DataValue = CType(1D, Decimal)
        ValueListItem4.DisplayText = "SSL/TLS (995)"
        Me.TipoSeguridadEntradaTellaNoEditorOption.Items.Add(ValueListItem3)
        Me.TipoSeguridadEntradaTellaNoEditorOption.Items.Add(ValueListItem4)
        Me.TipoSeguridadEntradaTellaNoEditorOption.Location = New System.Drawing.Point(417, 87)
        Me.TipoSeguridadEntradaTellaNoEditorOption.Name = "TipoSeguridadEntradaTellaNoEditorOption"
        Me.TipoSeguridadEntradaTellaNoEditorOption.Size = New System.Drawing.Size(306, 19)
        Me.TipoSeguridadEntradaTellaNoEditorOption.TabIndex = 71
        Me.TipoSeguridadEntradaTellaNoEditorOption.Text = "Conexión sin seguridad"
        '
        'gp_opciones
        '
        Me.gp_opciones.Controls.Add(Me.utxt_PasswordAut)
        Me.gp_opciones.Controls.Add(Me.utxt_UsuarioAut)
        Me.gp_opciones.Controls.Add(Me.SmtpAuthOptionSet)
        Me.gp_opciones.Controls.Add(Me.AuthUserLabel)
        Me.gp_opciones.Controls.Add(Me.AuthPasswordLabel)
        Me.gp_opciones.Location = New System.Drawing.Point(6, 255)
        Me.gp_opciones.Name = "gp_opciones"
        Me.gp_opciones.Size = New System.Drawing.Size(731, 141)
        Me.gp_opciones.TabIndex = 57
        Me.gp_opciones.TabStop = False
        '
        'utxt_PasswordAut
        '
        Me.utxt_PasswordAut.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PasswordAut", True))
        Me.utxt_PasswordAut.Location = New System.Drawing.Point(497, 57)
        Me.utxt_PasswordAut.Name = "utxt_PasswordAut"
        Me.utxt_PasswordAut.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.utxt_PasswordAut.Size = New System.Drawing.Size(164, 22)
        Me.utxt_PasswordAut.TabIndex = 57
        '
        'utxt_UsuarioAut
        '
        Me.utxt_UsuarioAut.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "UsuarioAut", True))
        Me.utxt_UsuarioAut.Location = New System.Drawing.Point(497, 30)
        Me.utxt_UsuarioAut.Name = "utxt_UsuarioAut"
        Me.utxt_UsuarioAut.Size = New System.Drawing.Size(164, 22)
        Me.utxt_UsuarioAut.TabIndex = 56
        '
        'SmtpAuthOptionSet
        '
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.SmtpAuthOptionSet.Appearance = Appearance5
        Me.SmtpAuthOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SmtpAuthOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "SmtpAut", True))
        Appearance6.FontData.BoldAsString = "True"
        Me.SmtpAuthOptionSet.ItemAppearance = Appearance6
        ValueListItem5.DataValue = 0
        ValueListItem5.DisplayText = "El servidor Smtp NO require autenticación"
        ValueListItem6.DataValue = 1
        ValueListItem6.DisplayText = "Usar la configuración actual"
        ValueListItem7.DataValue = 2
        ValueListItem7.DisplayText = "Usar este nombre de usuario y password"
        Me.SmtpAuthOptionSet.Items.Add(ValueListItem5)
        Me.SmtpAuthOptionSet.Items.Add(ValueListItem6)
        Me.SmtpAuthOptionSet.Items.Add(ValueListItem7)
        Me.SmtpAuthOptionSet.ItemSpacingHorizontal = 5
        Me.SmtpAuthOptionSet.ItemSpacingVertical = 10
        Me.SmtpAuthOptionSet.Location = New System.Drawing.Point(24, 20)
        Me.SmtpAuthOptionSet.Name = "uopt_smtpavan"
        Me.SmtpAuthOptionSet.Size = New System.Drawing.Size(276, 76)
        Me.SmtpAuthOptionSet.TabIndex = 55
        '
        'TestConnectionButton
        '
        Me.TestConnectionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestConnectionButton.Location = New System.Drawing.Point(522, 216)
        Me.TestConnectionButton.Name = "btn_probar_mail"
        Me.TestConnectionButton.Size = New System.Drawing.Size(184, 33)
        Me.TestConnectionButton.TabIndex = 56
        Me.TestConnectionButton.Text = "Probar Conexión"
        Me.TestConnectionButton.UseVisualStyleBackColor = True
        '
        'uchk_opcavanzadas
        '
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.uchk_opcavanzadas.Appearance = Appearance7
        Me.uchk_opcavanzadas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.uchk_opcavanzadas.Location = New System.Drawing.Point(22, 172)
        Me.uchk_opcavanzadas.Name = "uchk_opcavanzadas"
        Me.uchk_opcavanzadas.Size = New System.Drawing.Size(188, 23)
        Me.uchk_opcavanzadas.TabIndex = 53
        Me.uchk_opcavanzadas.Text = "Opciones Avanzadas"
        '
        'utxt_Email
        '
        Me.utxt_Email.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Email", True))
        Me.utxt_Email.Location = New System.Drawing.Point(96, 133)
        Me.utxt_Email.Name = "utxt_Email"
        Me.utxt_Email.Size = New System.Drawing.Size(315, 22)
        Me.utxt_Email.TabIndex = 70
        '
        'umsk_PuertoSMTP
        '
        Me.umsk_PuertoSMTP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PuertoSMTP", True))
        Me.umsk_PuertoSMTP.Location = New System.Drawing.Point(606, 172)
        Me.umsk_PuertoSMTP.Name = "umsk_PuertoSMTP"
        Me.umsk_PuertoSMTP.Size = New System.Drawing.Size(100, 22)
        Me.umsk_PuertoSMTP.TabIndex = 69
        Me.umsk_PuertoSMTP.Value = Nothing
        '
        'utxt_ServidorSMTP
        '
        Me.utxt_ServidorSMTP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ServidorSMTP", True))
        Me.utxt_ServidorSMTP.Location = New System.Drawing.Point(96, 107)
        Me.utxt_ServidorSMTP.Name = "utxt_ServidorSMTP"
        Me.utxt_ServidorSMTP.Size = New System.Drawing.Size(315, 22)
        Me.utxt_ServidorSMTP.TabIndex = 68
        '
        'umsk_PuertoPOP3
        '
        Me.umsk_PuertoPOP3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PuertoPOP3", True))
        Me.umsk_PuertoPOP3.Location = New System.Drawing.Point(364, 172)
        Me.umsk_PuertoPOP3.Name = "umsk_PuertoPOP3"
        Me.umsk_PuertoPOP3.Size = New System.Drawing.Size(100, 22)
        Me.umsk_PuertoPOP3.TabIndex = 67
        Me.umsk_PuertoPOP3.Value = Nothing
        '
        'utxt_Usuariomail
        '
        Me.utxt_Usuariomail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Usuario", True))
        Me.utxt_Usuariomail.Location = New System.Drawing.Point(96, 29)
        Me.utxt_Usuariomail.Name = "utxt_Usuariomail"
        Me.utxt_Usuariomail.Size = New System.Drawing.Size(315, 22)
        Me.utxt_Usuariomail.TabIndex = 64
        '
        'utxt_servidorPOP3
        '
        Me.utxt_servidorPOP3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ServidorPOP3", True))
        Me.utxt_servidorPOP3.Location = New System.Drawing.Point(96, 81)
        Me.utxt_servidorPOP3.Name = "utxt_servidorPOP3"
        Me.utxt_servidorPOP3.Size = New System.Drawing.Size(315, 22)
        Me.utxt_servidorPOP3.TabIndex = 66
        '
        'utxt_password_mail
        '
        Me.utxt_password_mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Password", True))
        Me.utxt_password_mail.Location = New System.Drawing.Point(96, 55)
        Me.utxt_password_mail.Name = "utxt_password_mail"
        Me.utxt_password_mail.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.utxt_password_mail.Size = New System.Drawing.Size(315, 22)
        Me.utxt_password_mail.TabIndex = 65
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
        Me.zbusca_codigo.Location = New System.Drawing.Point(154, 15)
        Me.zbusca_codigo.Name = "zbusca_codigo"
        Me.zbusca_codigo.Size = New System.Drawing.Size(35, 22)
        Me.zbusca_codigo.TabIndex = 57
        Me.zbusca_codigo.TabStop = False
        Me.zbusca_codigo.Text = "..."
        Me.zbusca_codigo.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CodigoLabel)
        Me.Panel1.Controls.Add(Me.zbusca_codigo)
        Me.Panel1.Controls.Add(Me.DescripcionLabel)
        Me.Panel1.Controls.Add(Me.umsk_codigo)
        Me.Panel1.Controls.Add(Me.utxt_descripcion)
        Me.Panel1.Location = New System.Drawing.Point(6, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(755, 54)
        Me.Panel1.TabIndex = 59
        '
        'umsk_codigo
        '
        Me.umsk_codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.umsk_codigo.Location = New System.Drawing.Point(62, 15)
        Me.umsk_codigo.Name = "umsk_codigo"
        Me.umsk_codigo.Size = New System.Drawing.Size(86, 22)
        Me.umsk_codigo.TabIndex = 62
        Me.umsk_codigo.Value = Nothing
        '
        'utxt_descripcion
        '
        Me.utxt_descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Descripcion", True))
        Me.utxt_descripcion.Location = New System.Drawing.Point(309, 15)
        Me.utxt_descripcion.Name = "utxt_descripcion"
        Me.utxt_descripcion.Size = New System.Drawing.Size(432, 22)
        Me.utxt_descripcion.TabIndex = 63
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Location = New System.Drawing.Point(6, 67)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(755, 412)
        Me.Panel2.TabIndex = 60
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.Panel1)
        Me.ContentPanel.Controls.Add(Me.Panel2)
        Me.ContentPanel.Location = New System.Drawing.Point(6, 46)
        Me.ContentPanel.Name = "Panel3"
        Me.ContentPanel.Size = New System.Drawing.Size(769, 486)
        Me.ContentPanel.TabIndex = 61
        '
        'FormComuconfigPDF
        '
        Me.ClientSize = New System.Drawing.Size(782, 539)
        Me.Name = "FormComuconfigPDF"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SmtpSecurityOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoSeguridadEntradaTellaNoEditorOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gp_opciones.ResumeLayout(False)
        Me.gp_opciones.PerformLayout()
        CType(Me.utxt_PasswordAut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_UsuarioAut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmtpAuthOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_Email, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.umsk_PuertoSMTP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_ServidorSMTP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.umsk_PuertoPOP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_Usuariomail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_servidorPOP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_password_mail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.umsk_codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uchk_opcavanzadas As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents SmtpAuthOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents TestConnectionButton As System.Windows.Forms.Button
    Friend WithEvents zbusca_codigo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents gp_opciones As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents utxt_PasswordAut As CapaUtil.TellaNoEditorTexto
    Friend WithEvents utxt_UsuarioAut As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ConfigDataSet As CapaDatos_Comunicaciones.DsConfigComuPDF
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents umsk_codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents utxt_descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents utxt_Usuariomail As CapaUtil.TellaNoEditorTexto
    Friend WithEvents utxt_password_mail As CapaUtil.TellaNoEditorTexto
    Friend WithEvents utxt_servidorPOP3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents umsk_PuertoPOP3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents utxt_ServidorSMTP As CapaUtil.TellaNoEditorTexto
    Friend WithEvents umsk_PuertoSMTP As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents utxt_Email As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents Pop3ServerLabel As System.Windows.Forms.Label
    Friend WithEvents Pop3PortLabel As System.Windows.Forms.Label
    Friend WithEvents SmtpServerLabel As System.Windows.Forms.Label
    Friend WithEvents SmtpPortLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents AuthUserLabel As System.Windows.Forms.Label
    Friend WithEvents AuthPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents SmtpSecurityOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents TipoSeguridadEntradaTellaNoEditorOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
End Class
