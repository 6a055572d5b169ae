<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PdfReportSendForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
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
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendMailButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ManagementList = New System.Windows.Forms.CheckedListBox()
        Me.SelectAllManagementButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearManagementButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SelectAllDismGestButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearDismGestButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DispatchList = New System.Windows.Forms.CheckedListBox()
        Me.SelectAllDisDrvButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearDisDrvButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DriverDispatchList = New System.Windows.Forms.CheckedListBox()
        Me.ParametersPanel = New System.Windows.Forms.Panel()
        Me.AttachmentList = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RemoveAttachmentButton = New CapaRecursos.BotonNaranja()
        Me.ClientLabel = New System.Windows.Forms.Label()
        Me.AddAttachmentButton = New CapaUtil.TellaNoBotonClick()
        Me.RecipientTypeLabel = New System.Windows.Forms.Label()
        Me.MessageEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FileNameLabel = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SubjectEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.MailEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SendOptions = New CapaUtil.TellaNoEditorOption()
        Me.ProcessingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CodeParametersPanel = New System.Windows.Forms.Panel()
        Me.DescriptionValueLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CodeProfileButton = New CapaUtil.TellaNoBotonClick()
        Me.CodeProfileLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AttachmentDialog = New System.Windows.Forms.OpenFileDialog()
        Me.KeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ParametersPanel.SuspendLayout()
        CType(Me.MessageEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubjectEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SendOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CodeParametersPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.KeyboardButton)
        Me.PanelPie.Controls.Add(Me.ProcessingLabel)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.SendMailButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 474)
        Me.PanelPie.Size = New System.Drawing.Size(703, 93)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(703, 567)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(5, 44)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(145, 40)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance2
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(182, 44)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance2
        Me.HelpButton.Size = New System.Drawing.Size(145, 40)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SendMailButton
        '
        Me.SendMailButton.Appearance = Appearance3
        Me.SendMailButton.BackColor = System.Drawing.Color.Transparent
        Me.SendMailButton.ConHover = True
        Me.SendMailButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendMailButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendMailButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SendMailButton.Image = Nothing
        Me.SendMailButton.Location = New System.Drawing.Point(549, 44)
        Me.SendMailButton.Name = "btn_enviar"
        Me.SendMailButton.PressedAppearance = Appearance3
        Me.SendMailButton.Size = New System.Drawing.Size(145, 40)
        Me.SendMailButton.TabIndex = 6
        Me.SendMailButton.Text = "ENVIAR MAIL"
        Me.SendMailButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendMailButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ManagementList
        '
        Me.ManagementList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ManagementList.CheckOnClick = True
        Me.ManagementList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementList.FormattingEnabled = True
        Me.ManagementList.Items.AddRange(New Object() {"Agencias de Transporte", "Marcas", "Medios de Cobro", "Representantes", "Series", "Tarifas", "Tipos de Artículos", "Tipos de Clientes", "Tipos de Remesas", "Zonas", "Zonas de Facturación"})
        Me.ManagementList.Location = New System.Drawing.Point(6, 19)
        Me.ManagementList.Name = "chk_gestion"
        Me.ManagementList.Size = New System.Drawing.Size(170, 192)
        Me.ManagementList.TabIndex = 11
        '
        'SelectAllManagementButton
        '
        Me.SelectAllManagementButton.Appearance = Appearance4
        Me.SelectAllManagementButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllManagementButton.ConHover = True
        Me.SelectAllManagementButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectAllManagementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllManagementButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.SelectAllManagementButton.Image = Nothing
        Me.SelectAllManagementButton.Location = New System.Drawing.Point(126, 197)
        Me.SelectAllManagementButton.Name = "btn_todogest"
        Me.SelectAllManagementButton.PressedAppearance = Appearance4
        Me.SelectAllManagementButton.Size = New System.Drawing.Size(35, 32)
        Me.SelectAllManagementButton.TabIndex = 60
        Me.SelectAllManagementButton.Tag = "2"
        Me.SelectAllManagementButton.Text = Nothing
        Me.SelectAllManagementButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectAllManagementButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ClearManagementButton
        '
        Me.ClearManagementButton.Appearance = Appearance5
        Me.ClearManagementButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearManagementButton.ConHover = True
        Me.ClearManagementButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearManagementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearManagementButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.ClearManagementButton.Image = Nothing
        Me.ClearManagementButton.Location = New System.Drawing.Point(167, 197)
        Me.ClearManagementButton.Name = "btn_ningungest"
        Me.ClearManagementButton.PressedAppearance = Appearance5
        Me.ClearManagementButton.Size = New System.Drawing.Size(35, 32)
        Me.ClearManagementButton.TabIndex = 61
        Me.ClearManagementButton.Tag = "2"
        Me.ClearManagementButton.Text = Nothing
        Me.ClearManagementButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearManagementButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'SelectAllDismGestButton
        '
        Me.SelectAllDismGestButton.Appearance = Appearance6
        Me.SelectAllDismGestButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllDismGestButton.ConHover = True
        Me.SelectAllDismGestButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectAllDismGestButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllDismGestButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.SelectAllDismGestButton.Image = Nothing
        Me.SelectAllDismGestButton.Location = New System.Drawing.Point(79, 197)
        Me.SelectAllDismGestButton.Name = "btn_tododismatgest"
        Me.SelectAllDismGestButton.PressedAppearance = Appearance6
        Me.SelectAllDismGestButton.Size = New System.Drawing.Size(35, 32)
        Me.SelectAllDismGestButton.TabIndex = 62
        Me.SelectAllDismGestButton.Tag = "2"
        Me.SelectAllDismGestButton.Text = Nothing
        Me.SelectAllDismGestButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectAllDismGestButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ClearDismGestButton
        '
        Me.ClearDismGestButton.Appearance = Appearance7
        Me.ClearDismGestButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearDismGestButton.ConHover = True
        Me.ClearDismGestButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearDismGestButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearDismGestButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.ClearDismGestButton.Image = Nothing
        Me.ClearDismGestButton.Location = New System.Drawing.Point(120, 197)
        Me.ClearDismGestButton.Name = "btn_ningundismatgest"
        Me.ClearDismGestButton.PressedAppearance = Appearance7
        Me.ClearDismGestButton.Size = New System.Drawing.Size(35, 32)
        Me.ClearDismGestButton.TabIndex = 63
        Me.ClearDismGestButton.Tag = "2"
        Me.ClearDismGestButton.Text = Nothing
        Me.ClearDismGestButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearDismGestButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'DispatchList
        '
        Me.DispatchList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DispatchList.CheckOnClick = True
        Me.DispatchList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DispatchList.FormattingEnabled = True
        Me.DispatchList.Items.AddRange(New Object() {"Vales"})
        Me.DispatchList.Location = New System.Drawing.Point(6, 19)
        Me.DispatchList.Name = "chk_dismatgest"
        Me.DispatchList.Size = New System.Drawing.Size(149, 128)
        Me.DispatchList.TabIndex = 64
        '
        'SelectAllDisDrvButton
        '
        Me.SelectAllDisDrvButton.Appearance = Appearance8
        Me.SelectAllDisDrvButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllDisDrvButton.ConHover = True
        Me.SelectAllDisDrvButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectAllDisDrvButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllDisDrvButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.SelectAllDisDrvButton.Image = Nothing
        Me.SelectAllDisDrvButton.Location = New System.Drawing.Point(78, 197)
        Me.SelectAllDisDrvButton.Name = "btn_tododisdrvgest"
        Me.SelectAllDisDrvButton.PressedAppearance = Appearance8
        Me.SelectAllDisDrvButton.Size = New System.Drawing.Size(35, 32)
        Me.SelectAllDisDrvButton.TabIndex = 62
        Me.SelectAllDisDrvButton.Tag = "2"
        Me.SelectAllDisDrvButton.Text = Nothing
        Me.SelectAllDisDrvButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectAllDisDrvButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ClearDisDrvButton
        '
        Me.ClearDisDrvButton.Appearance = Appearance9
        Me.ClearDisDrvButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearDisDrvButton.ConHover = True
        Me.ClearDisDrvButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearDisDrvButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearDisDrvButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.ClearDisDrvButton.Image = Nothing
        Me.ClearDisDrvButton.Location = New System.Drawing.Point(119, 197)
        Me.ClearDisDrvButton.Name = "btn_ningundisdrvgest"
        Me.ClearDisDrvButton.PressedAppearance = Appearance9
        Me.ClearDisDrvButton.Size = New System.Drawing.Size(35, 32)
        Me.ClearDisDrvButton.TabIndex = 63
        Me.ClearDisDrvButton.Tag = "2"
        Me.ClearDisDrvButton.Text = Nothing
        Me.ClearDisDrvButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearDisDrvButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'DriverDispatchList
        '
        Me.DriverDispatchList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DriverDispatchList.CheckOnClick = True
        Me.DriverDispatchList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverDispatchList.FormattingEnabled = True
        Me.DriverDispatchList.Items.AddRange(New Object() {"Pedidos de Venta", "Albaranes de Venta", "Facturas de Venta", "Presupuestos", "Recibos", "Vales"})
        Me.DriverDispatchList.Location = New System.Drawing.Point(6, 19)
        Me.DriverDispatchList.Name = "chk_disdrvgest"
        Me.DriverDispatchList.Size = New System.Drawing.Size(149, 128)
        Me.DriverDispatchList.TabIndex = 65
        '
        'ParametersPanel
        '
        Me.ParametersPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParametersPanel.Controls.Add(Me.AttachmentList)
        Me.ParametersPanel.Controls.Add(Me.Label1)
        Me.ParametersPanel.Controls.Add(Me.RemoveAttachmentButton)
        Me.ParametersPanel.Controls.Add(Me.ClientLabel)
        Me.ParametersPanel.Controls.Add(Me.AddAttachmentButton)
        Me.ParametersPanel.Controls.Add(Me.RecipientTypeLabel)
        Me.ParametersPanel.Controls.Add(Me.MessageEditor)
        Me.ParametersPanel.Controls.Add(Me.Label8)
        Me.ParametersPanel.Controls.Add(Me.FileNameLabel)
        Me.ParametersPanel.Controls.Add(Me.Label7)
        Me.ParametersPanel.Controls.Add(Me.Label6)
        Me.ParametersPanel.Controls.Add(Me.SubjectEditor)
        Me.ParametersPanel.Controls.Add(Me.MailEditor)
        Me.ParametersPanel.Controls.Add(Me.Label2)
        Me.ParametersPanel.Location = New System.Drawing.Point(6, 127)
        Me.ParametersPanel.Name = "gp_parametros"
        Me.ParametersPanel.Size = New System.Drawing.Size(677, 325)
        Me.ParametersPanel.TabIndex = 88
        '
        'AttachmentList
        '
        Me.AttachmentList.FormattingEnabled = True
        Me.AttachmentList.ItemHeight = 15
        Me.AttachmentList.Location = New System.Drawing.Point(114, 225)
        Me.AttachmentList.Name = "ListBoxAdjuntos"
        Me.AttachmentList.Size = New System.Drawing.Size(508, 94)
        Me.AttachmentList.TabIndex = 92
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 225)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 23)
        Me.Label1.TabIndex = 105
        Me.Label1.Text = "Adjuntos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RemoveAttachmentButton
        '
        Me.RemoveAttachmentButton.BackColor = System.Drawing.Color.Transparent
        Me.RemoveAttachmentButton.ConHover = True
        Me.RemoveAttachmentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RemoveAttachmentButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.RemoveAttachmentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveAttachmentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.RemoveAttachmentButton.Image = Nothing
        Me.RemoveAttachmentButton.Location = New System.Drawing.Point(628, 244)
        Me.RemoveAttachmentButton.Name = "BotonNaranjaEliminarAdjunto"
        Me.RemoveAttachmentButton.Size = New System.Drawing.Size(38, 45)
        Me.RemoveAttachmentButton.TabIndex = 104
        Me.RemoveAttachmentButton.Text = Nothing
        Me.RemoveAttachmentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClientLabel
        '
        Me.ClientLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ClientLabel.ForeColor = System.Drawing.Color.Black
        Me.ClientLabel.Location = New System.Drawing.Point(111, 13)
        Me.ClientLabel.Name = "lb_cliente"
        Me.ClientLabel.Size = New System.Drawing.Size(552, 23)
        Me.ClientLabel.TabIndex = 91
        Me.ClientLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AddAttachmentButton
        '
        Me.AddAttachmentButton.BackColor = System.Drawing.Color.Transparent
        Me.AddAttachmentButton.CausesValidation = False
        Me.AddAttachmentButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.AddAttachmentButton.Location = New System.Drawing.Point(15, 253)
        Me.AddAttachmentButton.Name = "TellaNoBotonAyadirAdjunto"
        Me.AddAttachmentButton.Size = New System.Drawing.Size(90, 59)
        Me.AddAttachmentButton.TabIndex = 102
        Me.AddAttachmentButton.TabStop = False
        Me.AddAttachmentButton.Tag = "1"
        Me.AddAttachmentButton.Text = "Añadir Adjunto"
        Me.AddAttachmentButton.UseVisualStyleBackColor = False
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
        'MessageEditor
        '
        Me.MessageEditor.AcceptsReturn = True
        Me.MessageEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.MessageEditor.Location = New System.Drawing.Point(111, 108)
        Me.MessageEditor.Multiline = True
        Me.MessageEditor.Name = "txt_mensaje"
        Me.MessageEditor.Size = New System.Drawing.Size(552, 78)
        Me.MessageEditor.TabIndex = 89
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 23)
        Me.Label8.TabIndex = 88
        Me.Label8.Text = "Mensaje"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FileNameLabel
        '
        Me.FileNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FileNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FileNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FileNameLabel.ForeColor = System.Drawing.Color.Black
        Me.FileNameLabel.Location = New System.Drawing.Point(111, 192)
        Me.FileNameLabel.Name = "lb_fichero"
        Me.FileNameLabel.Size = New System.Drawing.Size(552, 23)
        Me.FileNameLabel.TabIndex = 87
        Me.FileNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 192)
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
        'SendOptions
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SendOptions.Appearance = Appearance10
        Me.SendOptions.BackColor = System.Drawing.Color.Transparent
        Me.SendOptions.BloquearEdicion = False
        Me.SendOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SendOptions.CheckedIndex = 0
        Me.SendOptions.ItemAppearance = Appearance11
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Enviar y Guardar Copia"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "Enviar y Borrar"
        Me.SendOptions.Items.Add(ValueListItem1)
        Me.SendOptions.Items.Add(ValueListItem2)
        Me.SendOptions.ItemSpacingHorizontal = 50
        Me.SendOptions.Location = New System.Drawing.Point(13, 54)
        Me.SendOptions.Name = "uopt_envios"
        Me.SendOptions.Size = New System.Drawing.Size(354, 19)
        Me.SendOptions.TabIndex = 88
        Me.SendOptions.Text = "Enviar y Guardar Copia"
        Me.SendOptions.TextIndentation = 3
        '
        'ProcessingLabel
        '
        Appearance12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 12.0!
        Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance12.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessingLabel.Appearance = Appearance12
        Me.ProcessingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ProcessingLabel.Location = New System.Drawing.Point(11, 9)
        Me.ProcessingLabel.Name = "lbl_procesando"
        Me.ProcessingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessingLabel.Size = New System.Drawing.Size(684, 27)
        Me.ProcessingLabel.TabIndex = 67
        Me.ProcessingLabel.Text = "Procesando Datos..."
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(6, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(677, 22)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "Parámetros del Envío"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CodeParametersPanel
        '
        Me.CodeParametersPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeParametersPanel.Controls.Add(Me.DescriptionValueLabel)
        Me.CodeParametersPanel.Controls.Add(Me.Label5)
        Me.CodeParametersPanel.Controls.Add(Me.CodeProfileButton)
        Me.CodeParametersPanel.Controls.Add(Me.CodeProfileLabel)
        Me.CodeParametersPanel.Controls.Add(Me.Label4)
        Me.CodeParametersPanel.Controls.Add(Me.SendOptions)
        Me.CodeParametersPanel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CodeParametersPanel.Location = New System.Drawing.Point(6, 33)
        Me.CodeParametersPanel.Name = "gp_paramcod"
        Me.CodeParametersPanel.Size = New System.Drawing.Size(677, 88)
        Me.CodeParametersPanel.TabIndex = 92
        '
        'DescriptionValueLabel
        '
        Me.DescriptionValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescriptionValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionValueLabel.Cfg01_ControlEnlace = Nothing
        Me.DescriptionValueLabel.cfg02_TablaLectura = Nothing
        Me.DescriptionValueLabel.cfg03_ColumnaLectura = Nothing
        Me.DescriptionValueLabel.cfg04_ColumnaMostrar = Nothing
        Me.DescriptionValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionValueLabel.Location = New System.Drawing.Point(371, 9)
        Me.DescriptionValueLabel.Name = "lb_descripcion"
        Me.DescriptionValueLabel.Size = New System.Drawing.Size(291, 23)
        Me.DescriptionValueLabel.TabIndex = 103
        Me.DescriptionValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescriptionValueLabel.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(244, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 23)
        Me.Label5.TabIndex = 102
        Me.Label5.Text = "Descripción"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CodeProfileButton
        '
        Me.CodeProfileButton.BackColor = System.Drawing.Color.Transparent
        Me.CodeProfileButton.CausesValidation = False
        Me.CodeProfileButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeProfileButton.Location = New System.Drawing.Point(179, 9)
        Me.CodeProfileButton.Name = "btn_codigo_perfil"
        Me.CodeProfileButton.Size = New System.Drawing.Size(46, 23)
        Me.CodeProfileButton.TabIndex = 101
        Me.CodeProfileButton.TabStop = False
        Me.CodeProfileButton.Tag = "1"
        Me.CodeProfileButton.Text = ". . ."
        Me.CodeProfileButton.UseVisualStyleBackColor = False
        '
        'CodeProfileLabel
        '
        Me.CodeProfileLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodeProfileLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeProfileLabel.Cfg01_ControlEnlace = Nothing
        Me.CodeProfileLabel.cfg02_TablaLectura = Nothing
        Me.CodeProfileLabel.cfg03_ColumnaLectura = Nothing
        Me.CodeProfileLabel.cfg04_ColumnaMostrar = Nothing
        Me.CodeProfileLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeProfileLabel.Location = New System.Drawing.Point(89, 9)
        Me.CodeProfileLabel.Name = "lbl_cod_perfil"
        Me.CodeProfileLabel.Size = New System.Drawing.Size(84, 23)
        Me.CodeProfileLabel.TabIndex = 100
        Me.CodeProfileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CodeProfileLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 23)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "Código"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CodeParametersPanel)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ParametersPanel)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(690, 459)
        Me.Panel1.TabIndex = 93
        '
        'AttachmentDialog
        '
        Me.AttachmentDialog.Filter = "Portable Document Format (.Pdf)|*.pdf"
        Me.AttachmentDialog.Title = "Añadir Adjuntos"
        '
        'KeyboardButton
        '
        Me.KeyboardButton.Appearance = Appearance13
        Me.KeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.KeyboardButton.ConHover = True
        Me.KeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.KeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.KeyboardButton.Image = Nothing
        Me.KeyboardButton.Location = New System.Drawing.Point(364, 44)
        Me.KeyboardButton.Name = "btn_Teclado"
        Me.KeyboardButton.PressedAppearance = Appearance13
        Me.KeyboardButton.Size = New System.Drawing.Size(145, 40)
        Me.KeyboardButton.TabIndex = 68
        Me.KeyboardButton.Text = "TECLADO"
        Me.KeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'PdfReportSendForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 567)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormEnvioPDF"
        Me.ShowInTaskbar = False
        Me.Text = "ENVIO INFORMES PDF"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ParametersPanel.ResumeLayout(False)
        Me.ParametersPanel.PerformLayout()
        CType(Me.MessageEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubjectEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SendOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CodeParametersPanel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendMailButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ManagementList As System.Windows.Forms.CheckedListBox
    Friend WithEvents SelectAllManagementButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearManagementButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SelectAllDismGestButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearDismGestButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DispatchList As System.Windows.Forms.CheckedListBox
    Friend WithEvents SelectAllDisDrvButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearDisDrvButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DriverDispatchList As System.Windows.Forms.CheckedListBox
    Friend WithEvents ParametersPanel As System.Windows.Forms.Panel
    Friend WithEvents SubjectEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents MailEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProcessingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FileNameLabel As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SendOptions As CapaUtil.TellaNoEditorOption
    Friend WithEvents CodeParametersPanel As System.Windows.Forms.Panel
    Friend WithEvents CodeProfileButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CodeProfileLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DescriptionValueLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MessageEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ClientLabel As System.Windows.Forms.Label
    Friend WithEvents RecipientTypeLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AttachmentList As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RemoveAttachmentButton As CapaRecursos.BotonNaranja
    Friend WithEvents AddAttachmentButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AttachmentDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents KeyboardButton As CapaUtil.TellaNoBotonSinFoco
End Class
