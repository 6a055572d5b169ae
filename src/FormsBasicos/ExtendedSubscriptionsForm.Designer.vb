<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ExtendedSubscriptionsForm
    Inherits ExtendedServicesForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SubscriptionIdBox = New CapaUtil.TellaNoEditorTexto()
        Me.PasswordBox = New CapaUtil.TellaNoEditorTexto()
        Me.ClientBox = New CapaUtil.TellaNoEditorTexto()
        Me.DistributorIdLabel = New System.Windows.Forms.Label()
        Me.LblPassword = New System.Windows.Forms.Label()
        Me.ClientLabel = New System.Windows.Forms.Label()
        Me.SubscriptionLabel = New System.Windows.Forms.Label()
        Me.DistributorIdBox = New CapaUtil.TellaNoEditorTexto()
        Me.DistributorIdLabel2 = New System.Windows.Forms.Label()
        Me.SubscriptionDescriptionLabel = New System.Windows.Forms.Label()
        Me.SubscriptionIdDescriptionLabel = New System.Windows.Forms.Label()
        Me.SubscriptionIdLabel = New System.Windows.Forms.Label()
        Me.SubscriptionStatusLabel = New System.Windows.Forms.Label()
        Me.SubscriptionLimitLabel = New System.Windows.Forms.Label()
        Me.SubscriptionStatusLabel5 = New System.Windows.Forms.Label()
        Me.SubscriptionLimitLabel5 = New System.Windows.Forms.Label()
        Me.SubscriptionDescriptionLabel5 = New System.Windows.Forms.Label()
        Me.SubscriptionIdDescriptionLabel5 = New System.Windows.Forms.Label()
        Me.SubscriptionIdLabel5 = New System.Windows.Forms.Label()
        Me.SubscriptionStatusLabel4 = New System.Windows.Forms.Label()
        Me.SubscriptionLimitLabel4 = New System.Windows.Forms.Label()
        Me.SubscriptionDescriptionLabel4 = New System.Windows.Forms.Label()
        Me.SubscriptionIdDescriptionLabel4 = New System.Windows.Forms.Label()
        Me.SubscriptionIdLabel4 = New System.Windows.Forms.Label()
        Me.SubscriptionStatusLabel3 = New System.Windows.Forms.Label()
        Me.SubscriptionLimitLabel3 = New System.Windows.Forms.Label()
        Me.SubscriptionDescriptionLabel3 = New System.Windows.Forms.Label()
        Me.SubscriptionIdDescriptionLabel3 = New System.Windows.Forms.Label()
        Me.SubscriptionIdLabel3 = New System.Windows.Forms.Label()
        Me.SubscriptionStatusLabel2 = New System.Windows.Forms.Label()
        Me.SubscriptionLimitLabel2 = New System.Windows.Forms.Label()
        Me.SubscriptionDescriptionLabel2 = New System.Windows.Forms.Label()
        Me.SubscriptionIdDescriptionLabel2 = New System.Windows.Forms.Label()
        Me.SubscriptionIdLabel2 = New System.Windows.Forms.Label()
        Me.SubscriptionStatusLabel1 = New System.Windows.Forms.Label()
        Me.SubscriptionLimitLabel1 = New System.Windows.Forms.Label()
        Me.SubscriptionDescriptionLabel1 = New System.Windows.Forms.Label()
        Me.SubscriptionIdDescriptionLabel1 = New System.Windows.Forms.Label()
        Me.SubscriptionIdLabel1 = New System.Windows.Forms.Label()
        Me.DistributorGroup = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CancelButton5 = New CapaRecursos.BotonNaranja()
        Me.CancelButton4 = New CapaRecursos.BotonNaranja()
        Me.CancelButton3 = New CapaRecursos.BotonNaranja()
        Me.CancelButton2 = New CapaRecursos.BotonNaranja()
        Me.CancelButton1 = New CapaRecursos.BotonNaranja()
        Me.AddSubscriptionGroup = New System.Windows.Forms.GroupBox()
        Me.ApplicationLabel = New System.Windows.Forms.Label()
        Me.ApplicationBox = New CapaUtil.TellaNoEditorTexto()
        Me.AddButton = New CapaRecursos.BotonNaranja()
        Me.PanelPpal.SuspendLayout()
        CType(Me.SubscriptionIdBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistributorIdBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DistributorGroup.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.AddSubscriptionGroup.SuspendLayout()
        CType(Me.ApplicationBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Location = New System.Drawing.Point(950, 411)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.AddSubscriptionGroup)
        Me.PanelPpal.Controls.Add(Me.GroupBox2)
        Me.PanelPpal.Controls.Add(Me.DistributorGroup)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DistributorGroup, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.AddSubscriptionGroup, 0)
        '
        'SubscriptionIdBox
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Me.SubscriptionIdBox.Appearance = Appearance1
        Me.SubscriptionIdBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SubscriptionIdBox.Location = New System.Drawing.Point(200, 23)
        Me.SubscriptionIdBox.MaxLength = 6
        Me.SubscriptionIdBox.Name = "CxSuscripcion"
        Me.SubscriptionIdBox.Size = New System.Drawing.Size(89, 27)
        Me.SubscriptionIdBox.TabIndex = 163
        '
        'PasswordBox
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 12.0!
        Me.PasswordBox.Appearance = Appearance2
        Me.PasswordBox.Location = New System.Drawing.Point(200, 58)
        Me.PasswordBox.MaxLength = 80
        Me.PasswordBox.Name = "CxPassword"
        Me.PasswordBox.PasswordChar = "*"c
        Me.PasswordBox.Size = New System.Drawing.Size(285, 27)
        Me.PasswordBox.TabIndex = 176
        '
        'ClientBox
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 12.0!
        Me.ClientBox.Appearance = Appearance3
        Me.ClientBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ClientBox.Location = New System.Drawing.Point(487, 38)
        Me.ClientBox.MaxLength = 60
        Me.ClientBox.Name = "CxCliente"
        Me.ClientBox.Size = New System.Drawing.Size(357, 27)
        Me.ClientBox.TabIndex = 168
        '
        'DistributorIdLabel
        '
        Me.DistributorIdLabel.AutoSize = True
        Me.DistributorIdLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistributorIdLabel.ForeColor = System.Drawing.Color.Black
        Me.DistributorIdLabel.Location = New System.Drawing.Point(20, 31)
        Me.DistributorIdLabel.Name = "LblID_Distribuidor"
        Me.DistributorIdLabel.Size = New System.Drawing.Size(36, 19)
        Me.DistributorIdLabel.TabIndex = 188
        Me.DistributorIdLabel.Text = "xxx"
        '
        'LblPassword
        '
        Me.LblPassword.AutoSize = True
        Me.LblPassword.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPassword.ForeColor = System.Drawing.Color.Black
        Me.LblPassword.Location = New System.Drawing.Point(20, 62)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.Size = New System.Drawing.Size(36, 19)
        Me.LblPassword.TabIndex = 187
        Me.LblPassword.Text = "xxx"
        '
        'ClientLabel
        '
        Me.ClientLabel.AutoSize = True
        Me.ClientLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientLabel.ForeColor = System.Drawing.Color.Black
        Me.ClientLabel.Location = New System.Drawing.Point(334, 42)
        Me.ClientLabel.Name = "LblCliente"
        Me.ClientLabel.Size = New System.Drawing.Size(36, 19)
        Me.ClientLabel.TabIndex = 178
        Me.ClientLabel.Text = "xxx"
        Me.ClientLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SubscriptionLabel
        '
        Me.SubscriptionLabel.AutoSize = True
        Me.SubscriptionLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionLabel.ForeColor = System.Drawing.Color.Black
        Me.SubscriptionLabel.Location = New System.Drawing.Point(20, 27)
        Me.SubscriptionLabel.Name = "LblSuscripcion"
        Me.SubscriptionLabel.Size = New System.Drawing.Size(36, 19)
        Me.SubscriptionLabel.TabIndex = 177
        Me.SubscriptionLabel.Text = "xxx"
        '
        'DistributorIdBox
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Me.DistributorIdBox.Appearance = Appearance4
        Me.DistributorIdBox.Location = New System.Drawing.Point(200, 27)
        Me.DistributorIdBox.MaxLength = 80
        Me.DistributorIdBox.Name = "CxIdDistribuidor"
        Me.DistributorIdBox.Size = New System.Drawing.Size(285, 27)
        Me.DistributorIdBox.TabIndex = 199
        '
        'DistributorIdLabel2
        '
        Me.DistributorIdLabel2.AutoSize = True
        Me.DistributorIdLabel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistributorIdLabel2.ForeColor = System.Drawing.Color.Black
        Me.DistributorIdLabel2.Location = New System.Drawing.Point(494, 31)
        Me.DistributorIdLabel2.Name = "LblID_Distribuidor2"
        Me.DistributorIdLabel2.Size = New System.Drawing.Size(36, 19)
        Me.DistributorIdLabel2.TabIndex = 200
        Me.DistributorIdLabel2.Text = "xxx"
        '
        'SubscriptionDescriptionLabel
        '
        Me.SubscriptionDescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.SubscriptionDescriptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionDescriptionLabel.Location = New System.Drawing.Point(470, 21)
        Me.SubscriptionDescriptionLabel.Name = "lblSubscripcionExDescripcion"
        Me.SubscriptionDescriptionLabel.Size = New System.Drawing.Size(230, 23)
        Me.SubscriptionDescriptionLabel.TabIndex = 230
        Me.SubscriptionDescriptionLabel.Text = "xxx"
        Me.SubscriptionDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SubscriptionIdDescriptionLabel
        '
        Me.SubscriptionIdDescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.SubscriptionIdDescriptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionIdDescriptionLabel.Location = New System.Drawing.Point(233, 21)
        Me.SubscriptionIdDescriptionLabel.Name = "lblSubscripcionExID_descrip"
        Me.SubscriptionIdDescriptionLabel.Size = New System.Drawing.Size(225, 23)
        Me.SubscriptionIdDescriptionLabel.TabIndex = 229
        Me.SubscriptionIdDescriptionLabel.Text = "xxx"
        Me.SubscriptionIdDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SubscriptionIdLabel
        '
        Me.SubscriptionIdLabel.BackColor = System.Drawing.Color.Transparent
        Me.SubscriptionIdLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionIdLabel.Location = New System.Drawing.Point(127, 21)
        Me.SubscriptionIdLabel.Name = "lblSubscripcionExID"
        Me.SubscriptionIdLabel.Size = New System.Drawing.Size(95, 23)
        Me.SubscriptionIdLabel.TabIndex = 228
        Me.SubscriptionIdLabel.Text = "xxx"
        Me.SubscriptionIdLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SubscriptionStatusLabel
        '
        Me.SubscriptionStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.SubscriptionStatusLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionStatusLabel.Location = New System.Drawing.Point(10, 21)
        Me.SubscriptionStatusLabel.Name = "lblSubscripcionExEstado"
        Me.SubscriptionStatusLabel.Size = New System.Drawing.Size(106, 23)
        Me.SubscriptionStatusLabel.TabIndex = 227
        Me.SubscriptionStatusLabel.Text = "xxx"
        Me.SubscriptionStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SubscriptionLimitLabel
        '
        Me.SubscriptionLimitLabel.BackColor = System.Drawing.Color.Transparent
        Me.SubscriptionLimitLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionLimitLabel.Location = New System.Drawing.Point(709, 21)
        Me.SubscriptionLimitLabel.Name = "lblSubscripcionExLimite"
        Me.SubscriptionLimitLabel.Size = New System.Drawing.Size(128, 23)
        Me.SubscriptionLimitLabel.TabIndex = 226
        Me.SubscriptionLimitLabel.Text = "xxx"
        Me.SubscriptionLimitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SubscriptionStatusLabel5
        '
        Me.SubscriptionStatusLabel5.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionStatusLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionStatusLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionStatusLabel5.Location = New System.Drawing.Point(10, 176)
        Me.SubscriptionStatusLabel5.Name = "lblSubscripcionExEstado5"
        Me.SubscriptionStatusLabel5.Size = New System.Drawing.Size(104, 30)
        Me.SubscriptionStatusLabel5.TabIndex = 225
        Me.SubscriptionStatusLabel5.Text = "xxx"
        Me.SubscriptionStatusLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionStatusLabel5.Visible = False
        '
        'SubscriptionLimitLabel5
        '
        Me.SubscriptionLimitLabel5.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionLimitLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionLimitLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionLimitLabel5.Location = New System.Drawing.Point(709, 176)
        Me.SubscriptionLimitLabel5.Name = "lblSubscripcionExLimite5"
        Me.SubscriptionLimitLabel5.Size = New System.Drawing.Size(125, 30)
        Me.SubscriptionLimitLabel5.TabIndex = 224
        Me.SubscriptionLimitLabel5.Text = "xxx"
        Me.SubscriptionLimitLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionLimitLabel5.Visible = False
        '
        'SubscriptionDescriptionLabel5
        '
        Me.SubscriptionDescriptionLabel5.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionDescriptionLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionDescriptionLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionDescriptionLabel5.Location = New System.Drawing.Point(470, 176)
        Me.SubscriptionDescriptionLabel5.Name = "lblSubscripcionExDescripcion5"
        Me.SubscriptionDescriptionLabel5.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SubscriptionDescriptionLabel5.Size = New System.Drawing.Size(227, 30)
        Me.SubscriptionDescriptionLabel5.TabIndex = 223
        Me.SubscriptionDescriptionLabel5.Text = "xxx"
        Me.SubscriptionDescriptionLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubscriptionDescriptionLabel5.Visible = False
        '
        'SubscriptionIdDescriptionLabel5
        '
        Me.SubscriptionIdDescriptionLabel5.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionIdDescriptionLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionIdDescriptionLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionIdDescriptionLabel5.Location = New System.Drawing.Point(233, 176)
        Me.SubscriptionIdDescriptionLabel5.Name = "lblSubscripcionExID_descrip5"
        Me.SubscriptionIdDescriptionLabel5.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SubscriptionIdDescriptionLabel5.Size = New System.Drawing.Size(227, 30)
        Me.SubscriptionIdDescriptionLabel5.TabIndex = 222
        Me.SubscriptionIdDescriptionLabel5.Text = "xxx"
        Me.SubscriptionIdDescriptionLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubscriptionIdDescriptionLabel5.Visible = False
        '
        'SubscriptionIdLabel5
        '
        Me.SubscriptionIdLabel5.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionIdLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionIdLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionIdLabel5.Location = New System.Drawing.Point(127, 176)
        Me.SubscriptionIdLabel5.Name = "lblSubscripcionExID5"
        Me.SubscriptionIdLabel5.Size = New System.Drawing.Size(93, 30)
        Me.SubscriptionIdLabel5.TabIndex = 221
        Me.SubscriptionIdLabel5.Text = "xxx"
        Me.SubscriptionIdLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionIdLabel5.Visible = False
        '
        'SubscriptionStatusLabel4
        '
        Me.SubscriptionStatusLabel4.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionStatusLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionStatusLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionStatusLabel4.Location = New System.Drawing.Point(10, 143)
        Me.SubscriptionStatusLabel4.Name = "lblSubscripcionExEstado4"
        Me.SubscriptionStatusLabel4.Size = New System.Drawing.Size(104, 30)
        Me.SubscriptionStatusLabel4.TabIndex = 220
        Me.SubscriptionStatusLabel4.Text = "xxx"
        Me.SubscriptionStatusLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionStatusLabel4.Visible = False
        '
        'SubscriptionLimitLabel4
        '
        Me.SubscriptionLimitLabel4.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionLimitLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionLimitLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionLimitLabel4.Location = New System.Drawing.Point(709, 143)
        Me.SubscriptionLimitLabel4.Name = "lblSubscripcionExLimite4"
        Me.SubscriptionLimitLabel4.Size = New System.Drawing.Size(125, 30)
        Me.SubscriptionLimitLabel4.TabIndex = 219
        Me.SubscriptionLimitLabel4.Text = "xxx"
        Me.SubscriptionLimitLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionLimitLabel4.Visible = False
        '
        'SubscriptionDescriptionLabel4
        '
        Me.SubscriptionDescriptionLabel4.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionDescriptionLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionDescriptionLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionDescriptionLabel4.Location = New System.Drawing.Point(470, 143)
        Me.SubscriptionDescriptionLabel4.Name = "lblSubscripcionExDescripcion4"
        Me.SubscriptionDescriptionLabel4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SubscriptionDescriptionLabel4.Size = New System.Drawing.Size(227, 30)
        Me.SubscriptionDescriptionLabel4.TabIndex = 218
        Me.SubscriptionDescriptionLabel4.Text = "xxx"
        Me.SubscriptionDescriptionLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubscriptionDescriptionLabel4.Visible = False
        '
        'SubscriptionIdDescriptionLabel4
        '
        Me.SubscriptionIdDescriptionLabel4.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionIdDescriptionLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionIdDescriptionLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionIdDescriptionLabel4.Location = New System.Drawing.Point(233, 143)
        Me.SubscriptionIdDescriptionLabel4.Name = "lblSubscripcionExID_descrip4"
        Me.SubscriptionIdDescriptionLabel4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SubscriptionIdDescriptionLabel4.Size = New System.Drawing.Size(227, 30)
        Me.SubscriptionIdDescriptionLabel4.TabIndex = 217
        Me.SubscriptionIdDescriptionLabel4.Text = "xxx"
        Me.SubscriptionIdDescriptionLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubscriptionIdDescriptionLabel4.Visible = False
        '
        'SubscriptionIdLabel4
        '
        Me.SubscriptionIdLabel4.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionIdLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionIdLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionIdLabel4.Location = New System.Drawing.Point(127, 143)
        Me.SubscriptionIdLabel4.Name = "lblSubscripcionExID4"
        Me.SubscriptionIdLabel4.Size = New System.Drawing.Size(93, 30)
        Me.SubscriptionIdLabel4.TabIndex = 216
        Me.SubscriptionIdLabel4.Text = "xxx"
        Me.SubscriptionIdLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionIdLabel4.Visible = False
        '
        'SubscriptionStatusLabel3
        '
        Me.SubscriptionStatusLabel3.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionStatusLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionStatusLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionStatusLabel3.Location = New System.Drawing.Point(10, 110)
        Me.SubscriptionStatusLabel3.Name = "lblSubscripcionExEstado3"
        Me.SubscriptionStatusLabel3.Size = New System.Drawing.Size(104, 30)
        Me.SubscriptionStatusLabel3.TabIndex = 215
        Me.SubscriptionStatusLabel3.Text = "xxx"
        Me.SubscriptionStatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionStatusLabel3.Visible = False
        '
        'SubscriptionLimitLabel3
        '
        Me.SubscriptionLimitLabel3.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionLimitLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionLimitLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionLimitLabel3.Location = New System.Drawing.Point(709, 110)
        Me.SubscriptionLimitLabel3.Name = "lblSubscripcionExLimite3"
        Me.SubscriptionLimitLabel3.Size = New System.Drawing.Size(125, 30)
        Me.SubscriptionLimitLabel3.TabIndex = 214
        Me.SubscriptionLimitLabel3.Text = "xxx"
        Me.SubscriptionLimitLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionLimitLabel3.Visible = False
        '
        'SubscriptionDescriptionLabel3
        '
        Me.SubscriptionDescriptionLabel3.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionDescriptionLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionDescriptionLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionDescriptionLabel3.Location = New System.Drawing.Point(470, 110)
        Me.SubscriptionDescriptionLabel3.Name = "lblSubscripcionExDescripcion3"
        Me.SubscriptionDescriptionLabel3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SubscriptionDescriptionLabel3.Size = New System.Drawing.Size(227, 30)
        Me.SubscriptionDescriptionLabel3.TabIndex = 213
        Me.SubscriptionDescriptionLabel3.Text = "xxx"
        Me.SubscriptionDescriptionLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubscriptionDescriptionLabel3.Visible = False
        '
        'SubscriptionIdDescriptionLabel3
        '
        Me.SubscriptionIdDescriptionLabel3.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionIdDescriptionLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionIdDescriptionLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionIdDescriptionLabel3.Location = New System.Drawing.Point(233, 110)
        Me.SubscriptionIdDescriptionLabel3.Name = "lblSubscripcionExID_descrip3"
        Me.SubscriptionIdDescriptionLabel3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SubscriptionIdDescriptionLabel3.Size = New System.Drawing.Size(227, 30)
        Me.SubscriptionIdDescriptionLabel3.TabIndex = 212
        Me.SubscriptionIdDescriptionLabel3.Text = "xxx"
        Me.SubscriptionIdDescriptionLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubscriptionIdDescriptionLabel3.Visible = False
        '
        'SubscriptionIdLabel3
        '
        Me.SubscriptionIdLabel3.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionIdLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionIdLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionIdLabel3.Location = New System.Drawing.Point(127, 110)
        Me.SubscriptionIdLabel3.Name = "lblSubscripcionExID3"
        Me.SubscriptionIdLabel3.Size = New System.Drawing.Size(93, 30)
        Me.SubscriptionIdLabel3.TabIndex = 211
        Me.SubscriptionIdLabel3.Text = "xxx"
        Me.SubscriptionIdLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionIdLabel3.Visible = False
        '
        'SubscriptionStatusLabel2
        '
        Me.SubscriptionStatusLabel2.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionStatusLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionStatusLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionStatusLabel2.Location = New System.Drawing.Point(10, 77)
        Me.SubscriptionStatusLabel2.Name = "lblSubscripcionExEstado2"
        Me.SubscriptionStatusLabel2.Size = New System.Drawing.Size(104, 30)
        Me.SubscriptionStatusLabel2.TabIndex = 210
        Me.SubscriptionStatusLabel2.Text = "xxx"
        Me.SubscriptionStatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionStatusLabel2.Visible = False
        '
        'SubscriptionLimitLabel2
        '
        Me.SubscriptionLimitLabel2.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionLimitLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionLimitLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionLimitLabel2.Location = New System.Drawing.Point(709, 77)
        Me.SubscriptionLimitLabel2.Name = "lblSubscripcionExLimite2"
        Me.SubscriptionLimitLabel2.Size = New System.Drawing.Size(125, 30)
        Me.SubscriptionLimitLabel2.TabIndex = 209
        Me.SubscriptionLimitLabel2.Text = "xxx"
        Me.SubscriptionLimitLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionLimitLabel2.Visible = False
        '
        'SubscriptionDescriptionLabel2
        '
        Me.SubscriptionDescriptionLabel2.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionDescriptionLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionDescriptionLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionDescriptionLabel2.Location = New System.Drawing.Point(470, 77)
        Me.SubscriptionDescriptionLabel2.Name = "lblSubscripcionExDescripcion2"
        Me.SubscriptionDescriptionLabel2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SubscriptionDescriptionLabel2.Size = New System.Drawing.Size(227, 30)
        Me.SubscriptionDescriptionLabel2.TabIndex = 208
        Me.SubscriptionDescriptionLabel2.Text = "xxx"
        Me.SubscriptionDescriptionLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubscriptionDescriptionLabel2.Visible = False
        '
        'SubscriptionIdDescriptionLabel2
        '
        Me.SubscriptionIdDescriptionLabel2.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionIdDescriptionLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionIdDescriptionLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionIdDescriptionLabel2.Location = New System.Drawing.Point(233, 77)
        Me.SubscriptionIdDescriptionLabel2.Name = "lblSubscripcionExID_descrip2"
        Me.SubscriptionIdDescriptionLabel2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SubscriptionIdDescriptionLabel2.Size = New System.Drawing.Size(227, 30)
        Me.SubscriptionIdDescriptionLabel2.TabIndex = 207
        Me.SubscriptionIdDescriptionLabel2.Text = "xxx"
        Me.SubscriptionIdDescriptionLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubscriptionIdDescriptionLabel2.Visible = False
        '
        'SubscriptionIdLabel2
        '
        Me.SubscriptionIdLabel2.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionIdLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionIdLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionIdLabel2.Location = New System.Drawing.Point(127, 77)
        Me.SubscriptionIdLabel2.Name = "lblSubscripcionExID2"
        Me.SubscriptionIdLabel2.Size = New System.Drawing.Size(93, 30)
        Me.SubscriptionIdLabel2.TabIndex = 206
        Me.SubscriptionIdLabel2.Text = "xxx"
        Me.SubscriptionIdLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionIdLabel2.Visible = False
        '
        'SubscriptionStatusLabel1
        '
        Me.SubscriptionStatusLabel1.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionStatusLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionStatusLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionStatusLabel1.Location = New System.Drawing.Point(10, 44)
        Me.SubscriptionStatusLabel1.Name = "lblSubscripcionExEstado1"
        Me.SubscriptionStatusLabel1.Size = New System.Drawing.Size(104, 30)
        Me.SubscriptionStatusLabel1.TabIndex = 205
        Me.SubscriptionStatusLabel1.Text = "xxx"
        Me.SubscriptionStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionStatusLabel1.Visible = False
        '
        'SubscriptionLimitLabel1
        '
        Me.SubscriptionLimitLabel1.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionLimitLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionLimitLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionLimitLabel1.Location = New System.Drawing.Point(709, 44)
        Me.SubscriptionLimitLabel1.Name = "lblSubscripcionExLimite1"
        Me.SubscriptionLimitLabel1.Size = New System.Drawing.Size(125, 30)
        Me.SubscriptionLimitLabel1.TabIndex = 204
        Me.SubscriptionLimitLabel1.Text = "xxx"
        Me.SubscriptionLimitLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionLimitLabel1.Visible = False
        '
        'SubscriptionDescriptionLabel1
        '
        Me.SubscriptionDescriptionLabel1.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionDescriptionLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionDescriptionLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionDescriptionLabel1.Location = New System.Drawing.Point(470, 44)
        Me.SubscriptionDescriptionLabel1.Name = "lblSubscripcionExDescripcion1"
        Me.SubscriptionDescriptionLabel1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SubscriptionDescriptionLabel1.Size = New System.Drawing.Size(227, 30)
        Me.SubscriptionDescriptionLabel1.TabIndex = 203
        Me.SubscriptionDescriptionLabel1.Text = "xxx"
        Me.SubscriptionDescriptionLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubscriptionDescriptionLabel1.Visible = False
        '
        'SubscriptionIdDescriptionLabel1
        '
        Me.SubscriptionIdDescriptionLabel1.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionIdDescriptionLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionIdDescriptionLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionIdDescriptionLabel1.Location = New System.Drawing.Point(233, 44)
        Me.SubscriptionIdDescriptionLabel1.Name = "lblSubscripcionExID_descrip1"
        Me.SubscriptionIdDescriptionLabel1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SubscriptionIdDescriptionLabel1.Size = New System.Drawing.Size(227, 30)
        Me.SubscriptionIdDescriptionLabel1.TabIndex = 202
        Me.SubscriptionIdDescriptionLabel1.Text = "xxx"
        Me.SubscriptionIdDescriptionLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SubscriptionIdDescriptionLabel1.Visible = False
        '
        'SubscriptionIdLabel1
        '
        Me.SubscriptionIdLabel1.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.SubscriptionIdLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubscriptionIdLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscriptionIdLabel1.Location = New System.Drawing.Point(127, 44)
        Me.SubscriptionIdLabel1.Name = "lblSubscripcionExID1"
        Me.SubscriptionIdLabel1.Size = New System.Drawing.Size(93, 30)
        Me.SubscriptionIdLabel1.TabIndex = 201
        Me.SubscriptionIdLabel1.Text = "xxx"
        Me.SubscriptionIdLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SubscriptionIdLabel1.Visible = False
        '
        'DistributorGroup
        '
        Me.DistributorGroup.BackColor = System.Drawing.Color.Transparent
        Me.DistributorGroup.Controls.Add(Me.PasswordBox)
        Me.DistributorGroup.Controls.Add(Me.LblPassword)
        Me.DistributorGroup.Controls.Add(Me.DistributorIdLabel)
        Me.DistributorGroup.Controls.Add(Me.DistributorIdBox)
        Me.DistributorGroup.Controls.Add(Me.DistributorIdLabel2)
        Me.DistributorGroup.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistributorGroup.ForeColor = System.Drawing.Color.Maroon
        Me.DistributorGroup.Location = New System.Drawing.Point(13, 3)
        Me.DistributorGroup.Name = "GroupDistribuidor"
        Me.DistributorGroup.Size = New System.Drawing.Size(986, 96)
        Me.DistributorGroup.TabIndex = 231
        Me.DistributorGroup.TabStop = False
        Me.DistributorGroup.Text = "xxxx"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CancelButton5)
        Me.GroupBox2.Controls.Add(Me.CancelButton4)
        Me.GroupBox2.Controls.Add(Me.CancelButton3)
        Me.GroupBox2.Controls.Add(Me.CancelButton2)
        Me.GroupBox2.Controls.Add(Me.CancelButton1)
        Me.GroupBox2.Controls.Add(Me.SubscriptionLimitLabel5)
        Me.GroupBox2.Controls.Add(Me.SubscriptionIdLabel1)
        Me.GroupBox2.Controls.Add(Me.SubscriptionIdDescriptionLabel1)
        Me.GroupBox2.Controls.Add(Me.SubscriptionDescriptionLabel1)
        Me.GroupBox2.Controls.Add(Me.SubscriptionDescriptionLabel)
        Me.GroupBox2.Controls.Add(Me.SubscriptionLimitLabel1)
        Me.GroupBox2.Controls.Add(Me.SubscriptionIdDescriptionLabel)
        Me.GroupBox2.Controls.Add(Me.SubscriptionStatusLabel1)
        Me.GroupBox2.Controls.Add(Me.SubscriptionIdLabel)
        Me.GroupBox2.Controls.Add(Me.SubscriptionIdLabel2)
        Me.GroupBox2.Controls.Add(Me.SubscriptionStatusLabel)
        Me.GroupBox2.Controls.Add(Me.SubscriptionIdDescriptionLabel2)
        Me.GroupBox2.Controls.Add(Me.SubscriptionLimitLabel)
        Me.GroupBox2.Controls.Add(Me.SubscriptionDescriptionLabel2)
        Me.GroupBox2.Controls.Add(Me.SubscriptionStatusLabel5)
        Me.GroupBox2.Controls.Add(Me.SubscriptionLimitLabel2)
        Me.GroupBox2.Controls.Add(Me.SubscriptionStatusLabel2)
        Me.GroupBox2.Controls.Add(Me.SubscriptionDescriptionLabel5)
        Me.GroupBox2.Controls.Add(Me.SubscriptionIdLabel3)
        Me.GroupBox2.Controls.Add(Me.SubscriptionIdDescriptionLabel5)
        Me.GroupBox2.Controls.Add(Me.SubscriptionIdDescriptionLabel3)
        Me.GroupBox2.Controls.Add(Me.SubscriptionIdLabel5)
        Me.GroupBox2.Controls.Add(Me.SubscriptionDescriptionLabel3)
        Me.GroupBox2.Controls.Add(Me.SubscriptionStatusLabel4)
        Me.GroupBox2.Controls.Add(Me.SubscriptionLimitLabel3)
        Me.GroupBox2.Controls.Add(Me.SubscriptionLimitLabel4)
        Me.GroupBox2.Controls.Add(Me.SubscriptionStatusLabel3)
        Me.GroupBox2.Controls.Add(Me.SubscriptionDescriptionLabel4)
        Me.GroupBox2.Controls.Add(Me.SubscriptionIdLabel4)
        Me.GroupBox2.Controls.Add(Me.SubscriptionIdDescriptionLabel4)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 195)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(986, 220)
        Me.GroupBox2.TabIndex = 232
        Me.GroupBox2.TabStop = False
        '
        'CancelButton5
        '
        Me.CancelButton5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancelButton5.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton5.ConHover = True
        Me.CancelButton5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton5.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton5.Image = Nothing
        Me.CancelButton5.Location = New System.Drawing.Point(852, 175)
        Me.CancelButton5.Name = "BtnAnul5"
        Me.CancelButton5.Size = New System.Drawing.Size(115, 30)
        Me.CancelButton5.TabIndex = 235
        Me.CancelButton5.Text = "xxx"
        Me.CancelButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton5.Visible = False
        '
        'CancelButton4
        '
        Me.CancelButton4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancelButton4.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton4.ConHover = True
        Me.CancelButton4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton4.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton4.Image = Nothing
        Me.CancelButton4.Location = New System.Drawing.Point(852, 142)
        Me.CancelButton4.Name = "BtnAnul4"
        Me.CancelButton4.Size = New System.Drawing.Size(115, 30)
        Me.CancelButton4.TabIndex = 234
        Me.CancelButton4.Text = "xxx"
        Me.CancelButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton4.Visible = False
        '
        'CancelButton3
        '
        Me.CancelButton3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancelButton3.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton3.ConHover = True
        Me.CancelButton3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton3.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton3.Image = Nothing
        Me.CancelButton3.Location = New System.Drawing.Point(852, 109)
        Me.CancelButton3.Name = "BtnAnul3"
        Me.CancelButton3.Size = New System.Drawing.Size(115, 30)
        Me.CancelButton3.TabIndex = 233
        Me.CancelButton3.Text = "xxx"
        Me.CancelButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton3.Visible = False
        '
        'CancelButton2
        '
        Me.CancelButton2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancelButton2.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton2.ConHover = True
        Me.CancelButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton2.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton2.Image = Nothing
        Me.CancelButton2.Location = New System.Drawing.Point(852, 76)
        Me.CancelButton2.Name = "BtnAnul2"
        Me.CancelButton2.Size = New System.Drawing.Size(115, 30)
        Me.CancelButton2.TabIndex = 232
        Me.CancelButton2.Text = "xxx"
        Me.CancelButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton2.Visible = False
        '
        'CancelButton1
        '
        Me.CancelButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancelButton1.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton1.ConHover = True
        Me.CancelButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton1.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton1.Image = Nothing
        Me.CancelButton1.Location = New System.Drawing.Point(852, 43)
        Me.CancelButton1.Name = "BtnAnul1"
        Me.CancelButton1.Size = New System.Drawing.Size(115, 30)
        Me.CancelButton1.TabIndex = 231
        Me.CancelButton1.Text = "xxx"
        Me.CancelButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton1.Visible = False
        '
        'AddSubscriptionGroup
        '
        Me.AddSubscriptionGroup.Controls.Add(Me.ApplicationLabel)
        Me.AddSubscriptionGroup.Controls.Add(Me.ApplicationBox)
        Me.AddSubscriptionGroup.Controls.Add(Me.AddButton)
        Me.AddSubscriptionGroup.Controls.Add(Me.ClientBox)
        Me.AddSubscriptionGroup.Controls.Add(Me.SubscriptionLabel)
        Me.AddSubscriptionGroup.Controls.Add(Me.ClientLabel)
        Me.AddSubscriptionGroup.Controls.Add(Me.SubscriptionIdBox)
        Me.AddSubscriptionGroup.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddSubscriptionGroup.ForeColor = System.Drawing.Color.Maroon
        Me.AddSubscriptionGroup.Location = New System.Drawing.Point(13, 101)
        Me.AddSubscriptionGroup.Name = "GroupAddSubscripcion"
        Me.AddSubscriptionGroup.Size = New System.Drawing.Size(986, 95)
        Me.AddSubscriptionGroup.TabIndex = 233
        Me.AddSubscriptionGroup.TabStop = False
        Me.AddSubscriptionGroup.Text = "xxx"
        '
        'ApplicationLabel
        '
        Me.ApplicationLabel.AutoSize = True
        Me.ApplicationLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplicationLabel.ForeColor = System.Drawing.Color.Black
        Me.ApplicationLabel.Location = New System.Drawing.Point(20, 61)
        Me.ApplicationLabel.Name = "lblAplicacion"
        Me.ApplicationLabel.Size = New System.Drawing.Size(36, 19)
        Me.ApplicationLabel.TabIndex = 181
        Me.ApplicationLabel.Text = "xxx"
        '
        'ApplicationBox
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 12.0!
        Me.ApplicationBox.Appearance = Appearance5
        Me.ApplicationBox.Location = New System.Drawing.Point(200, 57)
        Me.ApplicationBox.MaxLength = 2
        Me.ApplicationBox.Name = "CxAplicacion"
        Me.ApplicationBox.Size = New System.Drawing.Size(54, 27)
        Me.ApplicationBox.TabIndex = 180
        '
        'AddButton
        '
        Me.AddButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddButton.BackColor = System.Drawing.Color.Transparent
        Me.AddButton.ConHover = True
        Me.AddButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AddButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.AddButton.Image = Nothing
        Me.AddButton.Location = New System.Drawing.Point(852, 37)
        Me.AddButton.Name = "BtnAdd"
        Me.AddButton.Size = New System.Drawing.Size(115, 30)
        Me.AddButton.TabIndex = 179
        Me.AddButton.Text = "xxx"
        Me.AddButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExtendedSubscriptionsForm
        '
        Me.ClientSize = New System.Drawing.Size(1012, 722)
        Me.Name = "FormLx_SubscripcionesExtendidas"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.SubscriptionIdBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistributorIdBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DistributorGroup.ResumeLayout(False)
        Me.DistributorGroup.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.AddSubscriptionGroup.ResumeLayout(False)
        Me.AddSubscriptionGroup.PerformLayout()
        CType(Me.ApplicationBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SubscriptionIdBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PasswordBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ClientBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DistributorIdLabel As System.Windows.Forms.Label
    Friend WithEvents LblPassword As System.Windows.Forms.Label
    Friend WithEvents ClientLabel As System.Windows.Forms.Label
    Friend WithEvents SubscriptionLabel As System.Windows.Forms.Label
    Friend WithEvents DistributorIdBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DistributorIdLabel2 As System.Windows.Forms.Label
    Friend WithEvents SubscriptionDescriptionLabel As Label
    Friend WithEvents SubscriptionIdDescriptionLabel As Label
    Friend WithEvents SubscriptionIdLabel As Label
    Friend WithEvents SubscriptionStatusLabel As Label
    Friend WithEvents SubscriptionLimitLabel As Label
    Friend WithEvents SubscriptionStatusLabel5 As Label
    Friend WithEvents SubscriptionLimitLabel5 As Label
    Friend WithEvents SubscriptionDescriptionLabel5 As Label
    Friend WithEvents SubscriptionIdDescriptionLabel5 As Label
    Friend WithEvents SubscriptionIdLabel5 As Label
    Friend WithEvents SubscriptionStatusLabel4 As Label
    Friend WithEvents SubscriptionLimitLabel4 As Label
    Friend WithEvents SubscriptionDescriptionLabel4 As Label
    Friend WithEvents SubscriptionIdDescriptionLabel4 As Label
    Friend WithEvents SubscriptionIdLabel4 As Label
    Friend WithEvents SubscriptionStatusLabel3 As Label
    Friend WithEvents SubscriptionLimitLabel3 As Label
    Friend WithEvents SubscriptionDescriptionLabel3 As Label
    Friend WithEvents SubscriptionIdDescriptionLabel3 As Label
    Friend WithEvents SubscriptionIdLabel3 As Label
    Friend WithEvents SubscriptionStatusLabel2 As Label
    Friend WithEvents SubscriptionLimitLabel2 As Label
    Friend WithEvents SubscriptionDescriptionLabel2 As Label
    Friend WithEvents SubscriptionIdDescriptionLabel2 As Label
    Friend WithEvents SubscriptionIdLabel2 As Label
    Friend WithEvents SubscriptionStatusLabel1 As Label
    Friend WithEvents SubscriptionLimitLabel1 As Label
    Friend WithEvents SubscriptionDescriptionLabel1 As Label
    Friend WithEvents SubscriptionIdDescriptionLabel1 As Label
    Friend WithEvents SubscriptionIdLabel1 As Label
    Friend WithEvents DistributorGroup As GroupBox
    Friend WithEvents AddSubscriptionGroup As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents AddButton As CapaRecursos.BotonNaranja
    Friend WithEvents CancelButton5 As CapaRecursos.BotonNaranja
    Friend WithEvents CancelButton4 As CapaRecursos.BotonNaranja
    Friend WithEvents CancelButton3 As CapaRecursos.BotonNaranja
    Friend WithEvents CancelButton2 As CapaRecursos.BotonNaranja
    Friend WithEvents CancelButton1 As CapaRecursos.BotonNaranja
    Friend WithEvents ApplicationLabel As Label
    Friend WithEvents ApplicationBox As CapaUtil.TellaNoEditorTexto
End Class
