<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PendingShipmentForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ManagementCheckList = New System.Windows.Forms.CheckedListBox()
        Me.AllManagementButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoneManagementButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AllDispatchButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoneDispatchButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DispatchCheckList = New System.Windows.Forms.CheckedListBox()
        Me.AllDriverButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoneDriverButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DriverCheckList = New System.Windows.Forms.CheckedListBox()
        Me.ParametersPanel = New System.Windows.Forms.Panel()
        Me.ClientValueLabel = New System.Windows.Forms.Label()
        Me.RecipientTypeLabel = New System.Windows.Forms.Label()
        Me.FileValueLabel = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SubjectEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.MailEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.KeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AttachmentsListBox = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RemoveAttachmentButton = New CapaRecursos.BotonNaranja()
        Me.AddAttachmentButton = New CapaUtil.TellaNoBotonClick()
        Me.AttachmentDialog = New System.Windows.Forms.OpenFileDialog()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ParametersPanel.SuspendLayout()
        CType(Me.SubjectEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SaveButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 350)
        Me.PanelPie.Size = New System.Drawing.Size(703, 65)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(703, 415)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'SaveButton
        '
        Me.SaveButton.Appearance = Appearance1
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.ConHover = True
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.SaveButton.Image = Nothing
        Me.SaveButton.Location = New System.Drawing.Point(536, 11)
        Me.SaveButton.Name = "btn_guardar"
        Me.SaveButton.PressedAppearance = Appearance1
        Me.SaveButton.Size = New System.Drawing.Size(145, 40)
        Me.SaveButton.TabIndex = 8
        Me.SaveButton.Text = "GUARDAR"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(6, 11)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(145, 40)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(265, 11)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(145, 40)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ManagementCheckList
        '
        Me.ManagementCheckList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ManagementCheckList.CheckOnClick = True
        Me.ManagementCheckList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementCheckList.FormattingEnabled = True
        Me.ManagementCheckList.Items.AddRange(New Object() {"Agencias de Transporte", "Marcas", "Medios de Cobro", "Representantes", "Series", "Tarifas", "Tipos de Artículos", "Tipos de Clientes", "Tipos de Remesas", "Zonas", "Zonas de Facturación"})
        Me.ManagementCheckList.Location = New System.Drawing.Point(6, 19)
        Me.ManagementCheckList.Name = "chk_gestion"
        Me.ManagementCheckList.Size = New System.Drawing.Size(170, 192)
        Me.ManagementCheckList.TabIndex = 11
        '
        'AllManagementButton
        '
        Me.AllManagementButton.Appearance = Appearance4
        Me.AllManagementButton.BackColor = System.Drawing.Color.Transparent
        Me.AllManagementButton.ConHover = True
        Me.AllManagementButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AllManagementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllManagementButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AllManagementButton.Image = Nothing
        Me.AllManagementButton.Location = New System.Drawing.Point(126, 197)
        Me.AllManagementButton.Name = "btn_todogest"
        Me.AllManagementButton.PressedAppearance = Appearance4
        Me.AllManagementButton.Size = New System.Drawing.Size(35, 32)
        Me.AllManagementButton.TabIndex = 60
        Me.AllManagementButton.Tag = "2"
        Me.AllManagementButton.Text = Nothing
        Me.AllManagementButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AllManagementButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'NoneManagementButton
        '
        Me.NoneManagementButton.Appearance = Appearance5
        Me.NoneManagementButton.BackColor = System.Drawing.Color.Transparent
        Me.NoneManagementButton.ConHover = True
        Me.NoneManagementButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoneManagementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoneManagementButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoneManagementButton.Image = Nothing
        Me.NoneManagementButton.Location = New System.Drawing.Point(167, 197)
        Me.NoneManagementButton.Name = "btn_ningungest"
        Me.NoneManagementButton.PressedAppearance = Appearance5
        Me.NoneManagementButton.Size = New System.Drawing.Size(35, 32)
        Me.NoneManagementButton.TabIndex = 61
        Me.NoneManagementButton.Tag = "2"
        Me.NoneManagementButton.Text = Nothing
        Me.NoneManagementButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoneManagementButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AllDispatchButton
        '
        Me.AllDispatchButton.Appearance = Appearance6
        Me.AllDispatchButton.BackColor = System.Drawing.Color.Transparent
        Me.AllDispatchButton.ConHover = True
        Me.AllDispatchButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AllDispatchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllDispatchButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AllDispatchButton.Image = Nothing
        Me.AllDispatchButton.Location = New System.Drawing.Point(79, 197)
        Me.AllDispatchButton.Name = "btn_tododismatgest"
        Me.AllDispatchButton.PressedAppearance = Appearance6
        Me.AllDispatchButton.Size = New System.Drawing.Size(35, 32)
        Me.AllDispatchButton.TabIndex = 62
        Me.AllDispatchButton.Tag = "2"
        Me.AllDispatchButton.Text = Nothing
        Me.AllDispatchButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AllDispatchButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'NoneDispatchButton
        '
        Me.NoneDispatchButton.Appearance = Appearance7
        Me.NoneDispatchButton.BackColor = System.Drawing.Color.Transparent
        Me.NoneDispatchButton.ConHover = True
        Me.NoneDispatchButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoneDispatchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoneDispatchButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoneDispatchButton.Image = Nothing
        Me.NoneDispatchButton.Location = New System.Drawing.Point(120, 197)
        Me.NoneDispatchButton.Name = "btn_ningundismatgest"
        Me.NoneDispatchButton.PressedAppearance = Appearance7
        Me.NoneDispatchButton.Size = New System.Drawing.Size(35, 32)
        Me.NoneDispatchButton.TabIndex = 63
        Me.NoneDispatchButton.Tag = "2"
        Me.NoneDispatchButton.Text = Nothing
        Me.NoneDispatchButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoneDispatchButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DispatchCheckList
        '
        Me.DispatchCheckList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DispatchCheckList.CheckOnClick = True
        Me.DispatchCheckList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DispatchCheckList.FormattingEnabled = True
        Me.DispatchCheckList.Items.AddRange(New Object() {"Vales"})
        Me.DispatchCheckList.Location = New System.Drawing.Point(6, 19)
        Me.DispatchCheckList.Name = "chk_dismatgest"
        Me.DispatchCheckList.Size = New System.Drawing.Size(149, 128)
        Me.DispatchCheckList.TabIndex = 64
        '
        'AllDriverButton
        '
        Me.AllDriverButton.Appearance = Appearance8
        Me.AllDriverButton.BackColor = System.Drawing.Color.Transparent
        Me.AllDriverButton.ConHover = True
        Me.AllDriverButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AllDriverButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllDriverButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AllDriverButton.Image = Nothing
        Me.AllDriverButton.Location = New System.Drawing.Point(78, 197)
        Me.AllDriverButton.Name = "btn_tododisdrvgest"
        Me.AllDriverButton.PressedAppearance = Appearance8
        Me.AllDriverButton.Size = New System.Drawing.Size(35, 32)
        Me.AllDriverButton.TabIndex = 62
        Me.AllDriverButton.Tag = "2"
        Me.AllDriverButton.Text = Nothing
        Me.AllDriverButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AllDriverButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'NoneDriverButton
        '
        Me.NoneDriverButton.Appearance = Appearance9
        Me.NoneDriverButton.BackColor = System.Drawing.Color.Transparent
        Me.NoneDriverButton.ConHover = True
        Me.NoneDriverButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoneDriverButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoneDriverButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoneDriverButton.Image = Nothing
        Me.NoneDriverButton.Location = New System.Drawing.Point(119, 197)
        Me.NoneDriverButton.Name = "btn_ningundisdrvgest"
        Me.NoneDriverButton.PressedAppearance = Appearance9
        Me.NoneDriverButton.Size = New System.Drawing.Size(35, 32)
        Me.NoneDriverButton.TabIndex = 63
        Me.NoneDriverButton.Tag = "2"
        Me.NoneDriverButton.Text = Nothing
        Me.NoneDriverButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoneDriverButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DriverCheckList
        '
        Me.DriverCheckList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DriverCheckList.CheckOnClick = True
        Me.DriverCheckList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverCheckList.FormattingEnabled = True
        Me.DriverCheckList.Items.AddRange(New Object() {"Pedidos de Venta", "Albaranes de Venta", "Facturas de Venta", "Presupuestos", "Recibos", "Vales"})
        Me.DriverCheckList.Location = New System.Drawing.Point(6, 19)
        Me.DriverCheckList.Name = "chk_disdrvgest"
        Me.DriverCheckList.Size = New System.Drawing.Size(149, 128)
        Me.DriverCheckList.TabIndex = 65
        '
        'ParametersPanel
        '
        Me.ParametersPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParametersPanel.Controls.Add(Me.AttachmentsListBox)
        Me.ParametersPanel.Controls.Add(Me.Label1)
        Me.ParametersPanel.Controls.Add(Me.RemoveAttachmentButton)
        Me.ParametersPanel.Controls.Add(Me.AddAttachmentButton)
        Me.ParametersPanel.Controls.Add(Me.ClientValueLabel)
        Me.ParametersPanel.Controls.Add(Me.RecipientTypeLabel)
        Me.ParametersPanel.Controls.Add(Me.FileValueLabel)
        Me.ParametersPanel.Controls.Add(Me.Label7)
        Me.ParametersPanel.Controls.Add(Me.Label6)
        Me.ParametersPanel.Controls.Add(Me.SubjectEditor)
        Me.ParametersPanel.Controls.Add(Me.MailEditor)
        Me.ParametersPanel.Controls.Add(Me.Label2)
        Me.ParametersPanel.Location = New System.Drawing.Point(8, 51)
        Me.ParametersPanel.Name = "gp_parametros"
        Me.ParametersPanel.Size = New System.Drawing.Size(677, 270)
        Me.ParametersPanel.TabIndex = 88
        '
        'ClientValueLabel
        '
        Me.ClientValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientValueLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ClientValueLabel.ForeColor = System.Drawing.Color.Black
        Me.ClientValueLabel.Location = New System.Drawing.Point(111, 13)
        Me.ClientValueLabel.Name = "lb_cliente"
        Me.ClientValueLabel.Size = New System.Drawing.Size(552, 23)
        Me.ClientValueLabel.TabIndex = 91
        Me.ClientValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RecipientTypeLabel
        '
        Me.RecipientTypeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientTypeLabel.Location = New System.Drawing.Point(12, 13)
        Me.RecipientTypeLabel.Name = "LabelTipoDestinatario"
        Me.RecipientTypeLabel.Size = New System.Drawing.Size(93, 23)
        Me.RecipientTypeLabel.TabIndex = 90
        Me.RecipientTypeLabel.Text = "Cliente"
        Me.RecipientTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FileValueLabel
        '
        Me.FileValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FileValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FileValueLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FileValueLabel.ForeColor = System.Drawing.Color.Black
        Me.FileValueLabel.Location = New System.Drawing.Point(111, 111)
        Me.FileValueLabel.Name = "lb_fichero"
        Me.FileValueLabel.Size = New System.Drawing.Size(552, 23)
        Me.FileValueLabel.TabIndex = 87
        Me.FileValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 23)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "Fichero"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 23)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Asunto"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SubjectEditor
        '
        Me.SubjectEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SubjectEditor.Location = New System.Drawing.Point(111, 77)
        Me.SubjectEditor.Name = "utxt_asunto"
        Me.SubjectEditor.Size = New System.Drawing.Size(552, 22)
        Me.SubjectEditor.TabIndex = 71
        '
        'MailEditor
        '
        Me.MailEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.MailEditor.Location = New System.Drawing.Point(111, 44)
        Me.MailEditor.Name = "utxt_mail"
        Me.MailEditor.Size = New System.Drawing.Size(552, 22)
        Me.MailEditor.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 23)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "E-mail Destino"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.KeyboardButton)
        Me.Panel1.Controls.Add(Me.ParametersPanel)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(690, 337)
        Me.Panel1.TabIndex = 93
        '
        'KeyboardButton
        '
        Me.KeyboardButton.Appearance = Appearance10
        Me.KeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.KeyboardButton.ConHover = True
        Me.KeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.KeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.KeyboardButton.Image = Nothing
        Me.KeyboardButton.Location = New System.Drawing.Point(540, 9)
        Me.KeyboardButton.Name = "btn_Teclado"
        Me.KeyboardButton.PressedAppearance = Appearance10
        Me.KeyboardButton.Size = New System.Drawing.Size(145, 30)
        Me.KeyboardButton.TabIndex = 69
        Me.KeyboardButton.Text = "TECLADO"
        Me.KeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AttachmentsListBox
        '
        Me.AttachmentsListBox.FormattingEnabled = True
        Me.AttachmentsListBox.ItemHeight = 15
        Me.AttachmentsListBox.Location = New System.Drawing.Point(111, 152)
        Me.AttachmentsListBox.Name = "ListBoxAdjuntos"
        Me.AttachmentsListBox.Size = New System.Drawing.Size(508, 94)
        Me.AttachmentsListBox.TabIndex = 106
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 23)
        Me.Label1.TabIndex = 109
        Me.Label1.Text = "Adjuntos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RemoveAttachmentButton
        '
        Me.RemoveAttachmentButton.BackColor = System.Drawing.Color.Transparent
        Me.RemoveAttachmentButton.ConHover = True
        Me.RemoveAttachmentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RemoveAttachmentButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.RemoveAttachmentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveAttachmentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.RemoveAttachmentButton.Image = Nothing
        Me.RemoveAttachmentButton.Location = New System.Drawing.Point(625, 171)
        Me.RemoveAttachmentButton.Name = "BotonNaranjaEliminarAdjunto"
        Me.RemoveAttachmentButton.Size = New System.Drawing.Size(38, 45)
        Me.RemoveAttachmentButton.TabIndex = 108
        Me.RemoveAttachmentButton.Text = Nothing
        Me.RemoveAttachmentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AddAttachmentButton
        '
        Me.AddAttachmentButton.BackColor = System.Drawing.Color.Transparent
        Me.AddAttachmentButton.CausesValidation = False
        Me.AddAttachmentButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.AddAttachmentButton.Location = New System.Drawing.Point(12, 180)
        Me.AddAttachmentButton.Name = "TellaNoBotonAyadirAdjunto"
        Me.AddAttachmentButton.Size = New System.Drawing.Size(90, 59)
        Me.AddAttachmentButton.TabIndex = 107
        Me.AddAttachmentButton.TabStop = False
        Me.AddAttachmentButton.Tag = "1"
        Me.AddAttachmentButton.Text = "Añadir Adjunto"
        Me.AddAttachmentButton.UseVisualStyleBackColor = False
        '
        'AttachmentDialog
        '
        Me.AttachmentDialog.Filter = "Portable Document Format (.Pdf)|*.pdf"
        Me.AttachmentDialog.Title = "Añadir Adjuntos"
        '
        'PendingShipmentForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 415)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormEnvioPDFGuardar"
        Me.ShowInTaskbar = False
        Me.Text = "Guardar como envío pendiente"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ParametersPanel.ResumeLayout(False)
        Me.ParametersPanel.PerformLayout()
        CType(Me.SubjectEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ManagementCheckList As System.Windows.Forms.CheckedListBox
    Friend WithEvents AllManagementButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoneManagementButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AllDispatchButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoneDispatchButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DispatchCheckList As System.Windows.Forms.CheckedListBox
    Friend WithEvents AllDriverButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoneDriverButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DriverCheckList As System.Windows.Forms.CheckedListBox
    Friend WithEvents ParametersPanel As System.Windows.Forms.Panel
    Friend WithEvents SubjectEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents MailEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FileValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SaveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClientValueLabel As System.Windows.Forms.Label
    Friend WithEvents RecipientTypeLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents KeyboardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AttachmentsListBox As ListBox
    Friend WithEvents Label1 As Label
    Friend WithEvents RemoveAttachmentButton As CapaRecursos.BotonNaranja
    Friend WithEvents AddAttachmentButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AttachmentDialog As OpenFileDialog
End Class
