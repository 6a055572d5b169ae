<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigSmsForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigSMS
    Friend WithEvents CodeEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Telefono1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Telefono2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Telefono3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Telefono4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Telefono5 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RemitentePersonalizado As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Remitente As CapaUtil.TellaNoEditorTexto
    Friend WithEvents AcuseRecibo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents MailAcuse As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Usuario As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Password As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblTelefono1 As System.Windows.Forms.Label
    Friend WithEvents LblTelefono2 As System.Windows.Forms.Label
    Friend WithEvents LblTelefono3 As System.Windows.Forms.Label
    Friend WithEvents LblTelefono4 As System.Windows.Forms.Label
    Friend WithEvents LblTelefono5 As System.Windows.Forms.Label
    Friend WithEvents LblRemitente As System.Windows.Forms.Label
    Friend WithEvents LblMailAcuse As System.Windows.Forms.Label
    Friend WithEvents LblUsuario As System.Windows.Forms.Label
    Friend WithEvents LblPassword As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LblTelefono1 = New System.Windows.Forms.Label()
        Me.Telefono1 = New CapaUtil.TellaNoEditorTexto()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigSMS()
        Me.LblTelefono2 = New System.Windows.Forms.Label()
        Me.Telefono2 = New CapaUtil.TellaNoEditorTexto()
        Me.LblTelefono3 = New System.Windows.Forms.Label()
        Me.Telefono3 = New CapaUtil.TellaNoEditorTexto()
        Me.LblTelefono4 = New System.Windows.Forms.Label()
        Me.Telefono4 = New CapaUtil.TellaNoEditorTexto()
        Me.LblTelefono5 = New System.Windows.Forms.Label()
        Me.Telefono5 = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RemitentePersonalizado = New CapaUtil.TellaNoEditorCheck()
        Me.LblRemitente = New System.Windows.Forms.Label()
        Me.Remitente = New CapaUtil.TellaNoEditorTexto()
        Me.AcuseRecibo = New CapaUtil.TellaNoEditorCheck()
        Me.LblMailAcuse = New System.Windows.Forms.Label()
        Me.MailAcuse = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LblUsuario = New System.Windows.Forms.Label()
        Me.Usuario = New CapaUtil.TellaNoEditorTexto()
        Me.LblPassword = New System.Windows.Forms.Label()
        Me.Password = New CapaUtil.TellaNoEditorTexto()
        Me.CodeEditor = New CapaUtil.TellaNoEditorTexto()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Telefono1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Remitente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailAcuse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Usuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Password, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        'PanelPpal
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(603, 564)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        'UltraTabPageControl1
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.CodeEditor)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(584, 482)
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(570, 474)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.LblTelefono1)
        Me.GroupBox4.Controls.Add(Me.Telefono1)
        Me.GroupBox4.Controls.Add(Me.LblTelefono2)
        Me.GroupBox4.Controls.Add(Me.Telefono2)
        Me.GroupBox4.Controls.Add(Me.LblTelefono3)
        Me.GroupBox4.Controls.Add(Me.Telefono3)
        Me.GroupBox4.Controls.Add(Me.LblTelefono4)
        Me.GroupBox4.Controls.Add(Me.Telefono4)
        Me.GroupBox4.Controls.Add(Me.LblTelefono5)
        Me.GroupBox4.Controls.Add(Me.Telefono5)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox4.Location = New System.Drawing.Point(8, 116)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(553, 169)
        Me.GroupBox4.TabIndex = 28
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Teléfonos móviles receptores"
        'LblTelefono1
        Me.LblTelefono1.AutoSize = True
        Me.LblTelefono1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTelefono1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTelefono1.Location = New System.Drawing.Point(30, 31)
        Me.LblTelefono1.Name = "LblTelefono1"
        Me.LblTelefono1.Size = New System.Drawing.Size(65, 15)
        Me.LblTelefono1.TabIndex = 24
        Me.LblTelefono1.Text = "Teléfono 1"
        'Telefono1
        Me.Telefono1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Telefono1", True))
        Me.Telefono1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono1.Location = New System.Drawing.Point(163, 28)
        Me.Telefono1.Name = "Telefono1"
        Me.Telefono1.Size = New System.Drawing.Size(120, 22)
        Me.Telefono1.TabIndex = 25
        'ConfigBindingSource
        Me.ConfigBindingSource.DataMember = "Config_SMS"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        'ConfigDataSet
        Me.ConfigDataSet.DataSetName = "DsConfigSMS"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'LblTelefono2
        Me.LblTelefono2.AutoSize = True
        Me.LblTelefono2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTelefono2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTelefono2.Location = New System.Drawing.Point(30, 58)
        Me.LblTelefono2.Name = "LblTelefono2"
        Me.LblTelefono2.Size = New System.Drawing.Size(65, 15)
        Me.LblTelefono2.TabIndex = 26
        Me.LblTelefono2.Text = "Teléfono 2"
        'Telefono2
        Me.Telefono2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Telefono2", True))
        Me.Telefono2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono2.Location = New System.Drawing.Point(163, 54)
        Me.Telefono2.Name = "Telefono2"
        Me.Telefono2.Size = New System.Drawing.Size(120, 22)
        Me.Telefono2.TabIndex = 27
        'LblTelefono3
        Me.LblTelefono3.AutoSize = True
        Me.LblTelefono3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTelefono3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTelefono3.Location = New System.Drawing.Point(30, 84)
        Me.LblTelefono3.Name = "LblTelefono3"
        Me.LblTelefono3.Size = New System.Drawing.Size(65, 15)
        Me.LblTelefono3.TabIndex = 28
        Me.LblTelefono3.Text = "Teléfono 3"
        'Telefono3
        Me.Telefono3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Telefono3", True))
        Me.Telefono3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono3.Location = New System.Drawing.Point(163, 80)
        Me.Telefono3.Name = "Telefono3"
        Me.Telefono3.Size = New System.Drawing.Size(120, 22)
        Me.Telefono3.TabIndex = 29
        'LblTelefono4
        Me.LblTelefono4.AutoSize = True
        Me.LblTelefono4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTelefono4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTelefono4.Location = New System.Drawing.Point(30, 110)
        Me.LblTelefono4.Name = "LblTelefono4"
        Me.LblTelefono4.Size = New System.Drawing.Size(65, 15)
        Me.LblTelefono4.TabIndex = 30
        Me.LblTelefono4.Text = "Teléfono 4"
        'Telefono4
        Me.Telefono4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Telefono4", True))
        Me.Telefono4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono4.Location = New System.Drawing.Point(163, 106)
        Me.Telefono4.Name = "Telefono4"
        Me.Telefono4.Size = New System.Drawing.Size(120, 22)
        Me.Telefono4.TabIndex = 31
        'LblTelefono5
        Me.LblTelefono5.AutoSize = True
        Me.LblTelefono5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTelefono5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTelefono5.Location = New System.Drawing.Point(30, 136)
        Me.LblTelefono5.Name = "LblTelefono5"
        Me.LblTelefono5.Size = New System.Drawing.Size(65, 15)
        Me.LblTelefono5.TabIndex = 32
        Me.LblTelefono5.Text = "Teléfono 5"
        'Telefono5
        Me.Telefono5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Telefono5", True))
        Me.Telefono5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono5.Location = New System.Drawing.Point(163, 132)
        Me.Telefono5.Name = "Telefono5"
        Me.Telefono5.Size = New System.Drawing.Size(120, 22)
        Me.Telefono5.TabIndex = 33
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.RemitentePersonalizado)
        Me.GroupBox3.Controls.Add(Me.LblRemitente)
        Me.GroupBox3.Controls.Add(Me.Remitente)
        Me.GroupBox3.Controls.Add(Me.AcuseRecibo)
        Me.GroupBox3.Controls.Add(Me.LblMailAcuse)
        Me.GroupBox3.Controls.Add(Me.MailAcuse)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(8, 289)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(553, 175)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        'RemitentePersonalizado
        Appearance21.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance21.FontData.BoldAsString = "True"
        Appearance21.FontData.Name = "Arial"
        Appearance21.FontData.SizeInPoints = 9.0!
        Appearance21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RemitentePersonalizado.Appearance = Appearance21
        Me.RemitentePersonalizado.BackColor = System.Drawing.Color.Transparent
        Me.RemitentePersonalizado.BitAsociado = 0
        Me.RemitentePersonalizado.BloquearEdicion = False
        Me.RemitentePersonalizado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "RemitentePersonalizado", True))
        Me.RemitentePersonalizado.Location = New System.Drawing.Point(30, 24)
        Me.RemitentePersonalizado.Name = "RemitentePersonalizado"
        Me.RemitentePersonalizado.Size = New System.Drawing.Size(277, 20)
        Me.RemitentePersonalizado.TabIndex = 14
        Me.RemitentePersonalizado.Text = "Remitente personalizado"
        'LblRemitente
        Me.LblRemitente.AutoSize = True
        Me.LblRemitente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRemitente.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblRemitente.Location = New System.Drawing.Point(30, 52)
        Me.LblRemitente.Name = "LblRemitente"
        Me.LblRemitente.Size = New System.Drawing.Size(65, 15)
        Me.LblRemitente.TabIndex = 15
        Me.LblRemitente.Text = "Remitente"
        'Remitente
        Me.Remitente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Remitente", True))
        Me.Remitente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remitente.Location = New System.Drawing.Point(163, 50)
        Me.Remitente.Name = "Remitente"
        Me.Remitente.Size = New System.Drawing.Size(184, 22)
        Me.Remitente.TabIndex = 16
        'AcuseRecibo
        Appearance53.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance53.FontData.BoldAsString = "True"
        Appearance53.FontData.Name = "Arial"
        Appearance53.FontData.SizeInPoints = 9.0!
        Appearance53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AcuseRecibo.Appearance = Appearance53
        Me.AcuseRecibo.BackColor = System.Drawing.Color.Transparent
        Me.AcuseRecibo.BitAsociado = 0
        Me.AcuseRecibo.BloquearEdicion = False
        Me.AcuseRecibo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "AcuseRecibo", True))
        Me.AcuseRecibo.Location = New System.Drawing.Point(30, 93)
        Me.AcuseRecibo.Name = "AcuseRecibo"
        Me.AcuseRecibo.Size = New System.Drawing.Size(277, 20)
        Me.AcuseRecibo.TabIndex = 17
        Me.AcuseRecibo.Text = "Acuse de recibo por correo electrónico"
        'LblMailAcuse
        Me.LblMailAcuse.AutoSize = True
        Me.LblMailAcuse.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMailAcuse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblMailAcuse.Location = New System.Drawing.Point(30, 121)
        Me.LblMailAcuse.Name = "LblMailAcuse"
        Me.LblMailAcuse.Size = New System.Drawing.Size(112, 15)
        Me.LblMailAcuse.TabIndex = 18
        Me.LblMailAcuse.Text = "Dirección de email"
        'MailAcuse
        Me.MailAcuse.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "MailAcuse", True))
        Me.MailAcuse.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MailAcuse.Location = New System.Drawing.Point(163, 119)
        Me.MailAcuse.Name = "MailAcuse"
        Me.MailAcuse.Size = New System.Drawing.Size(299, 22)
        Me.MailAcuse.TabIndex = 19
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.LblUsuario)
        Me.GroupBox2.Controls.Add(Me.Usuario)
        Me.GroupBox2.Controls.Add(Me.LblPassword)
        Me.GroupBox2.Controls.Add(Me.Password)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(8, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(553, 102)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        'LblUsuario
        Me.LblUsuario.AutoSize = True
        Me.LblUsuario.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUsuario.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblUsuario.Location = New System.Drawing.Point(32, 29)
        Me.LblUsuario.Name = "LblUsuario"
        Me.LblUsuario.Size = New System.Drawing.Size(51, 15)
        Me.LblUsuario.TabIndex = 6
        Me.LblUsuario.Text = "Usuario"
        'Usuario
        Me.Usuario.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Usuario", True))
        Me.Usuario.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Usuario.Location = New System.Drawing.Point(165, 27)
        Me.Usuario.Name = "Usuario"
        Me.Usuario.Size = New System.Drawing.Size(144, 22)
        Me.Usuario.TabIndex = 7
        'LblPassword
        Me.LblPassword.AutoSize = True
        Me.LblPassword.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPassword.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblPassword.Location = New System.Drawing.Point(32, 62)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.Size = New System.Drawing.Size(73, 15)
        Me.LblPassword.TabIndex = 8
        Me.LblPassword.Text = "Contraseña"
        'Password
        Me.Password.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Password", True))
        Me.Password.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password.Location = New System.Drawing.Point(165, 60)
        Me.Password.Name = "Password"
        Me.Password.Size = New System.Drawing.Size(144, 22)
        Me.Password.TabIndex = 9
        'CodeEditor
        Me.CodeEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.CodeEditor.Location = New System.Drawing.Point(-47, 38)
        Me.CodeEditor.Name = "CodigoTellaNoEditorTexto"
        Me.CodeEditor.Size = New System.Drawing.Size(100, 22)
        Me.CodeEditor.TabIndex = 24
        Me.CodeEditor.Visible = False
        'MainTabControl
        Appearance24.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance24
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance25.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance25.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance25.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance25.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabControl.Appearance = Appearance25
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance20.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance20.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance20.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabControl.ClientAreaAppearance = Appearance20
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(9, 47)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(588, 508)
        Me.MainTabControl.TabIndex = 33
        UltraTab4.TabPage = Me.UltraTabPageControl1
        UltraTab4.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab4})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        'UltraTabSharedControlsPage1
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(584, 482)
        'ConfigSmsForm
        Me.ClientSize = New System.Drawing.Size(603, 564)
        Me.Name = "FormConfigSMS"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Telefono1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Remitente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailAcuse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Usuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Password, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
