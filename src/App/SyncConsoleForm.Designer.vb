Imports CapaRecursos
Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SyncConsoleForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ConsolePanel = New System.Windows.Forms.Panel()
        Me.ConnectionStatusLabel = New Syncfusion.Windows.Forms.Tools.GradientLabel()
        Me.MessagesPanel = New System.Windows.Forms.Panel()
        Me.MessagesGroupBox = New System.Windows.Forms.GroupBox()
        Me.UnprocessedPackagesButton = New CapaRecursos.BotonNaranja()
        Me.ReportListBox = New System.Windows.Forms.ListBox()
        Me.CloseMessagesButton = New CapaRecursos.BotonNaranja()
        Me.ClearLogButton = New CapaRecursos.BotonNaranja()
        Me.MessagesCoverLabel = New Syncfusion.Windows.Forms.Tools.GradientLabel()
        Me.HelpButton = New CapaRecursos.BotonNaranja()
        Me.PostManagementPanel = New System.Windows.Forms.Panel()
        Me.ShipmentsGroupBox = New System.Windows.Forms.GroupBox()
        Me.DeletePostButton = New CapaRecursos.BotonNaranja()
        Me.PostsListView = New System.Windows.Forms.ListView()
        Me.PostIdColumn = New System.Windows.Forms.ColumnHeader()
        Me.PostDateColumn = New System.Windows.Forms.ColumnHeader()
        Me.Tipo = New System.Windows.Forms.ColumnHeader()
        Me.Descripcion = New System.Windows.Forms.ColumnHeader()
        Me.PostCompanyColumn = New System.Windows.Forms.ColumnHeader()
        Me.CloseShipmentsButton = New CapaRecursos.BotonNaranja()
        Me.ShipmentsCoverLabel = New Syncfusion.Windows.Forms.Tools.GradientLabel()
        Me.ReceiptPanel = New System.Windows.Forms.Panel()
        Me.ReceiptGroupBox = New System.Windows.Forms.GroupBox()
        Me.PendingPackagesLabel = New System.Windows.Forms.Label()
        Me.ReceivedCountLabel = New System.Windows.Forms.Label()
        Me.CloseReceiptsButton = New CapaRecursos.BotonNaranja()
        Me.AvailableShipmentsListView = New System.Windows.Forms.ListView()
        Me.ReceiptIdColumn = New System.Windows.Forms.ColumnHeader()
        Me.Fecha = New System.Windows.Forms.ColumnHeader()
        Me.ReceiptVersionColumn = New System.Windows.Forms.ColumnHeader()
        Me.Terminal = New System.Windows.Forms.ColumnHeader()
        Me.Empresa = New System.Windows.Forms.ColumnHeader()
        Me.ReceiveAllButton = New CapaRecursos.BotonNaranja()
        Me.ReceiptCoverLabel = New Syncfusion.Windows.Forms.Tools.GradientLabel()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.NewPostPanel = New System.Windows.Forms.Panel()
        Me.NewPostGroupBox = New System.Windows.Forms.GroupBox()
        Me.UnmarkModifiedItemsCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ApplyDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TemplateBrowseButton = New CapaUtil.TellaNoBotonMto()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ApplyDateLabel = New System.Windows.Forms.Label()
        Me.TemplateComboEditor = New CapaUtil.TellaNoEditorCombo()
        Me.TemplateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShippingOptionsDataSet = New CapaDatos_Comunicaciones.DsOpcionesDeEnvio()
        Me.CloseNewPostButton = New CapaRecursos.BotonNaranja()
        Me.PublishButton = New CapaRecursos.BotonNaranja()
        Me.NewPostCoverLabel = New Syncfusion.Windows.Forms.Tools.GradientLabel()
        Me.PanelPpal.SuspendLayout()
        Me.ConsolePanel.SuspendLayout()
        Me.MessagesPanel.SuspendLayout()
        Me.MessagesGroupBox.SuspendLayout()
        Me.PostManagementPanel.SuspendLayout()
        Me.ShipmentsGroupBox.SuspendLayout()
        Me.ReceiptPanel.SuspendLayout()
        Me.ReceiptGroupBox.SuspendLayout()
        Me.NewPostPanel.SuspendLayout()
        Me.NewPostGroupBox.SuspendLayout()
        CType(Me.TemplateComboEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemplateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShippingOptionsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ConsolePanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1012, 704)
        '
        'ConsolePanel
        '
        Me.ConsolePanel.BackColor = System.Drawing.Color.White
        Me.ConsolePanel.Controls.Add(Me.ConnectionStatusLabel)
        Me.ConsolePanel.Controls.Add(Me.MessagesPanel)
        Me.ConsolePanel.Controls.Add(Me.HelpButton)
        Me.ConsolePanel.Controls.Add(Me.PostManagementPanel)
        Me.ConsolePanel.Controls.Add(Me.ReceiptPanel)
        Me.ConsolePanel.Controls.Add(Me.ExitButton)
        Me.ConsolePanel.Controls.Add(Me.NewPostPanel)
        Me.ConsolePanel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConsolePanel.Location = New System.Drawing.Point(6, 11)
        Me.ConsolePanel.Name = "PanelConsola"
        Me.ConsolePanel.Size = New System.Drawing.Size(998, 681)
        Me.ConsolePanel.TabIndex = 1
        '
        'ConnectionStatusLabel
        '
        Me.ConnectionStatusLabel.BackgroundColor = New Syncfusion.Drawing.BrushInfo(Syncfusion.Drawing.GradientStyle.ForwardDiagonal, New System.Drawing.Color() {System.Drawing.Color.Green, System.Drawing.Color.Green, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))})
        Me.ConnectionStatusLabel.BeforeTouchSize = New System.Drawing.Size(479, 45)
        Me.ConnectionStatusLabel.BorderSides = CType(((((System.Windows.Forms.Border3DSide.Left Or System.Windows.Forms.Border3DSide.Top) _
                    Or System.Windows.Forms.Border3DSide.Right) _
                    Or System.Windows.Forms.Border3DSide.Bottom) _
                    Or System.Windows.Forms.Border3DSide.Bottom), System.Windows.Forms.Border3DSide)
        Me.ConnectionStatusLabel.ForeColor = System.Drawing.Color.White
        Me.ConnectionStatusLabel.Location = New System.Drawing.Point(8, 623)
        Me.ConnectionStatusLabel.Name = "LabelEstadoConexion"
        Me.ConnectionStatusLabel.Size = New System.Drawing.Size(479, 45)
        Me.ConnectionStatusLabel.TabIndex = 72
        Me.ConnectionStatusLabel.Text = "Central de sincronización conectado"
        Me.ConnectionStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessagesPanel
        '
        Me.MessagesPanel.BackColor = System.Drawing.Color.White
        Me.MessagesPanel.Controls.Add(Me.MessagesGroupBox)
        Me.MessagesPanel.Controls.Add(Me.MessagesCoverLabel)
        Me.MessagesPanel.Location = New System.Drawing.Point(504, 317)
        Me.MessagesPanel.Name = "PanelMensajes"
        Me.MessagesPanel.Size = New System.Drawing.Size(481, 289)
        Me.MessagesPanel.TabIndex = 83
        '
        'MessagesGroupBox
        '
        Me.MessagesGroupBox.Controls.Add(Me.UnprocessedPackagesButton)
        Me.MessagesGroupBox.Controls.Add(Me.ReportListBox)
        Me.MessagesGroupBox.Controls.Add(Me.CloseMessagesButton)
        Me.MessagesGroupBox.Controls.Add(Me.ClearLogButton)
        Me.MessagesGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MessagesGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.MessagesGroupBox.Name = "GroupBoxMensajes"
        Me.MessagesGroupBox.Size = New System.Drawing.Size(481, 289)
        Me.MessagesGroupBox.TabIndex = 87
        Me.MessagesGroupBox.TabStop = False
        Me.MessagesGroupBox.Text = "Mensajes"
        '
        'UnprocessedPackagesButton
        '
        Me.UnprocessedPackagesButton.BackColor = System.Drawing.Color.Transparent
        Me.UnprocessedPackagesButton.ConHover = True
        Me.UnprocessedPackagesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UnprocessedPackagesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.UnprocessedPackagesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnprocessedPackagesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.UnprocessedPackagesButton.Image = Nothing
        Me.UnprocessedPackagesButton.Location = New System.Drawing.Point(32, 237)
        Me.UnprocessedPackagesButton.Name = "BotonNaranjaNoProcesados"
        Me.UnprocessedPackagesButton.Size = New System.Drawing.Size(173, 39)
        Me.UnprocessedPackagesButton.TabIndex = 85
        Me.UnprocessedPackagesButton.Text = "Paquetes no procesados"
        Me.UnprocessedPackagesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReportListBox
        '
        Me.ReportListBox.FormattingEnabled = True
        Me.ReportListBox.HorizontalScrollbar = True
        Me.ReportListBox.ItemHeight = 16
        Me.ReportListBox.Location = New System.Drawing.Point(6, 48)
        Me.ReportListBox.Name = "ListBoxRapport"
        Me.ReportListBox.Size = New System.Drawing.Size(459, 180)
        Me.ReportListBox.TabIndex = 26
        '
        'CloseMessagesButton
        '
        Me.CloseMessagesButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseMessagesButton.ConHover = True
        Me.CloseMessagesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CloseMessagesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.CloseMessagesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseMessagesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CloseMessagesButton.Image = Nothing
        Me.CloseMessagesButton.Location = New System.Drawing.Point(444, 14)
        Me.CloseMessagesButton.Name = "LogCerrarBotonNaranja"
        Me.CloseMessagesButton.Size = New System.Drawing.Size(30, 28)
        Me.CloseMessagesButton.TabIndex = 84
        Me.CloseMessagesButton.Text = Nothing
        Me.CloseMessagesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClearLogButton
        '
        Me.ClearLogButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearLogButton.ConHover = True
        Me.ClearLogButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearLogButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ClearLogButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearLogButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ClearLogButton.Image = Nothing
        Me.ClearLogButton.Location = New System.Drawing.Point(276, 237)
        Me.ClearLogButton.Name = "BtnBorrarLog"
        Me.ClearLogButton.Size = New System.Drawing.Size(173, 39)
        Me.ClearLogButton.TabIndex = 76
        Me.ClearLogButton.Text = "Borrar "
        Me.ClearLogButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessagesCoverLabel
        '
        Me.MessagesCoverLabel.BackgroundColor = New Syncfusion.Drawing.BrushInfo(Syncfusion.Drawing.GradientStyle.ForwardDiagonal, System.Drawing.Color.Empty, System.Drawing.Color.Peru)
        Me.MessagesCoverLabel.BeforeTouchSize = New System.Drawing.Size(481, 289)
        Me.MessagesCoverLabel.BorderSides = CType(((((System.Windows.Forms.Border3DSide.Left Or System.Windows.Forms.Border3DSide.Top) _
                    Or System.Windows.Forms.Border3DSide.Right) _
                    Or System.Windows.Forms.Border3DSide.Bottom) _
                    Or System.Windows.Forms.Border3DSide.Bottom), System.Windows.Forms.Border3DSide)
        Me.MessagesCoverLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MessagesCoverLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessagesCoverLabel.Image = Global.My.Resources.Resources.Image19
        Me.MessagesCoverLabel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MessagesCoverLabel.Location = New System.Drawing.Point(0, 0)
        Me.MessagesCoverLabel.Name = "MensajesTapaLabel"
        Me.MessagesCoverLabel.Padding = New System.Windows.Forms.Padding(0, 100, 0, 100)
        Me.MessagesCoverLabel.Size = New System.Drawing.Size(481, 289)
        Me.MessagesCoverLabel.TabIndex = 86
        Me.MessagesCoverLabel.Text = "Mensajes detallados"
        Me.MessagesCoverLabel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(576, 623)
        Me.HelpButton.Name = "BtnAyuda"
        Me.HelpButton.Size = New System.Drawing.Size(122, 45)
        Me.HelpButton.TabIndex = 1
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PostManagementPanel
        '
        Me.PostManagementPanel.Controls.Add(Me.ShipmentsGroupBox)
        Me.PostManagementPanel.Controls.Add(Me.ShipmentsCoverLabel)
        Me.PostManagementPanel.Location = New System.Drawing.Point(7, 317)
        Me.PostManagementPanel.Name = "PanelGestionPublicaciones"
        Me.PostManagementPanel.Size = New System.Drawing.Size(480, 289)
        Me.PostManagementPanel.TabIndex = 84
        '
        'ShipmentsGroupBox
        '
        Me.ShipmentsGroupBox.Controls.Add(Me.DeletePostButton)
        Me.ShipmentsGroupBox.Controls.Add(Me.PostsListView)
        Me.ShipmentsGroupBox.Controls.Add(Me.CloseShipmentsButton)
        Me.ShipmentsGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ShipmentsGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.ShipmentsGroupBox.Name = "EnviosGroupBox"
        Me.ShipmentsGroupBox.Size = New System.Drawing.Size(480, 289)
        Me.ShipmentsGroupBox.TabIndex = 82
        Me.ShipmentsGroupBox.TabStop = False
        Me.ShipmentsGroupBox.Text = "Gestión de publicaciones"
        '
        'DeletePostButton
        '
        Me.DeletePostButton.BackColor = System.Drawing.Color.Transparent
        Me.DeletePostButton.ConHover = True
        Me.DeletePostButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeletePostButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.DeletePostButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeletePostButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.DeletePostButton.Image = Nothing
        Me.DeletePostButton.Location = New System.Drawing.Point(134, 237)
        Me.DeletePostButton.Name = "EliminarPubBotonNaranja"
        Me.DeletePostButton.Size = New System.Drawing.Size(212, 39)
        Me.DeletePostButton.TabIndex = 79
        Me.DeletePostButton.Text = "Eliminar Publicación Futura"
        Me.DeletePostButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PostsListView
        '
        Me.PostsListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.PostIdColumn, Me.PostDateColumn, Me.Tipo, Me.Descripcion, Me.PostCompanyColumn})
        Me.PostsListView.FullRowSelect = True
        Me.PostsListView.HideSelection = False
        Me.PostsListView.Location = New System.Drawing.Point(11, 48)
        Me.PostsListView.Name = "ListViewPublicaciones"
        Me.PostsListView.Size = New System.Drawing.Size(459, 180)
        Me.PostsListView.TabIndex = 70
        Me.PostsListView.UseCompatibleStateImageBehavior = False
        Me.PostsListView.View = System.Windows.Forms.View.Details
        '
        'PostIdColumn
        '
        Me.PostIdColumn.Text = "ID"
        Me.PostIdColumn.Width = 50
        '
        'PostDateColumn
        '
        Me.PostDateColumn.Text = "Fecha"
        Me.PostDateColumn.Width = 160
        '
        'Tipo
        '
        Me.Tipo.Text = "Tipo"
        Me.Tipo.Width = 42
        '
        'Descripcion
        '
        Me.Descripcion.Text = "Descripción"
        Me.Descripcion.Width = 149
        '
        'PostCompanyColumn
        '
        Me.PostCompanyColumn.Text = "Emp"
        Me.PostCompanyColumn.Width = 46
        '
        'CloseShipmentsButton
        '
        Me.CloseShipmentsButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseShipmentsButton.ConHover = True
        Me.CloseShipmentsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CloseShipmentsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.CloseShipmentsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseShipmentsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CloseShipmentsButton.Image = Nothing
        Me.CloseShipmentsButton.Location = New System.Drawing.Point(443, 14)
        Me.CloseShipmentsButton.Name = "EnviosCerrarBotonNaranja"
        Me.CloseShipmentsButton.Size = New System.Drawing.Size(30, 28)
        Me.CloseShipmentsButton.TabIndex = 81
        Me.CloseShipmentsButton.Text = Nothing
        Me.CloseShipmentsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShipmentsCoverLabel
        '
        Me.ShipmentsCoverLabel.BackgroundColor = New Syncfusion.Drawing.BrushInfo(Syncfusion.Drawing.GradientStyle.ForwardDiagonal, System.Drawing.Color.White, System.Drawing.Color.DarkKhaki)
        Me.ShipmentsCoverLabel.BeforeTouchSize = New System.Drawing.Size(480, 289)
        Me.ShipmentsCoverLabel.BorderSides = CType(((((System.Windows.Forms.Border3DSide.Left Or System.Windows.Forms.Border3DSide.Top) _
                    Or System.Windows.Forms.Border3DSide.Right) _
                    Or System.Windows.Forms.Border3DSide.Bottom) _
                    Or System.Windows.Forms.Border3DSide.Bottom), System.Windows.Forms.Border3DSide)
        Me.ShipmentsCoverLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ShipmentsCoverLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipmentsCoverLabel.Image = Global.My.Resources.Resources.Image12
        Me.ShipmentsCoverLabel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ShipmentsCoverLabel.Location = New System.Drawing.Point(0, 0)
        Me.ShipmentsCoverLabel.Name = "EnviosTapaLabel"
        Me.ShipmentsCoverLabel.Padding = New System.Windows.Forms.Padding(0, 100, 0, 100)
        Me.ShipmentsCoverLabel.Size = New System.Drawing.Size(480, 289)
        Me.ShipmentsCoverLabel.TabIndex = 80
        Me.ShipmentsCoverLabel.Text = "Gestión de publicaciones"
        Me.ShipmentsCoverLabel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ReceiptPanel
        '
        Me.ReceiptPanel.Controls.Add(Me.ReceiptGroupBox)
        Me.ReceiptPanel.Controls.Add(Me.ReceiptCoverLabel)
        Me.ReceiptPanel.Location = New System.Drawing.Point(504, 14)
        Me.ReceiptPanel.Name = "PanelRecepcionVentas"
        Me.ReceiptPanel.Size = New System.Drawing.Size(480, 289)
        Me.ReceiptPanel.TabIndex = 83
        '
        'ReceiptGroupBox
        '
        Me.ReceiptGroupBox.Controls.Add(Me.PendingPackagesLabel)
        Me.ReceiptGroupBox.Controls.Add(Me.ReceivedCountLabel)
        Me.ReceiptGroupBox.Controls.Add(Me.CloseReceiptsButton)
        Me.ReceiptGroupBox.Controls.Add(Me.AvailableShipmentsListView)
        Me.ReceiptGroupBox.Controls.Add(Me.ReceiveAllButton)
        Me.ReceiptGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReceiptGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.ReceiptGroupBox.Name = "RecibirGroupBox"
        Me.ReceiptGroupBox.Size = New System.Drawing.Size(480, 289)
        Me.ReceiptGroupBox.TabIndex = 24
        Me.ReceiptGroupBox.TabStop = False
        Me.ReceiptGroupBox.Text = "Recepción de ventas "
        '
        'PendingPackagesLabel
        '
        Me.PendingPackagesLabel.AutoSize = True
        Me.PendingPackagesLabel.Location = New System.Drawing.Point(14, 18)
        Me.PendingPackagesLabel.Name = "LabelPaquetesPendientes"
        Me.PendingPackagesLabel.Size = New System.Drawing.Size(191, 16)
        Me.PendingPackagesLabel.TabIndex = 85
        Me.PendingPackagesLabel.Text = "Paquetes pendientes de recibir:"
        '
        'ReceivedCountLabel
        '
        Me.ReceivedCountLabel.AutoSize = True
        Me.ReceivedCountLabel.Location = New System.Drawing.Point(218, 18)
        Me.ReceivedCountLabel.Name = "LabelTotlaEnviosRecibidos"
        Me.ReceivedCountLabel.Size = New System.Drawing.Size(0, 16)
        Me.ReceivedCountLabel.TabIndex = 84
        '
        'CloseReceiptsButton
        '
        Me.CloseReceiptsButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseReceiptsButton.ConHover = True
        Me.CloseReceiptsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CloseReceiptsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.CloseReceiptsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseReceiptsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CloseReceiptsButton.Image = Nothing
        Me.CloseReceiptsButton.Location = New System.Drawing.Point(444, 13)
        Me.CloseReceiptsButton.Name = "RecepcionesCerrarBotonNaranja"
        Me.CloseReceiptsButton.Size = New System.Drawing.Size(30, 28)
        Me.CloseReceiptsButton.TabIndex = 83
        Me.CloseReceiptsButton.Text = Nothing
        Me.CloseReceiptsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AvailableShipmentsListView
        '
        Me.AvailableShipmentsListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ReceiptIdColumn, Me.Fecha, Me.ReceiptVersionColumn, Me.Terminal, Me.Empresa})
        Me.AvailableShipmentsListView.HideSelection = False
        Me.AvailableShipmentsListView.Location = New System.Drawing.Point(11, 47)
        Me.AvailableShipmentsListView.Name = "ListViewEnviosDisponibles"
        Me.AvailableShipmentsListView.Size = New System.Drawing.Size(459, 180)
        Me.AvailableShipmentsListView.TabIndex = 75
        Me.AvailableShipmentsListView.UseCompatibleStateImageBehavior = False
        Me.AvailableShipmentsListView.View = System.Windows.Forms.View.Details
        '
        'ReceiptIdColumn
        '
        Me.ReceiptIdColumn.Text = "ID"
        '
        'Fecha
        '
        Me.Fecha.Text = "Fecha"
        Me.Fecha.Width = 192
        '
        'ReceiptVersionColumn
        '
        Me.ReceiptVersionColumn.Text = "Versión"
        '
        'Terminal
        '
        Me.Terminal.Text = "Terminal"
        '
        'Empresa
        '
        Me.Empresa.Text = "Emp"
        '
        'ReceiveAllButton
        '
        Me.ReceiveAllButton.BackColor = System.Drawing.Color.Transparent
        Me.ReceiveAllButton.ConHover = True
        Me.ReceiveAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReceiveAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ReceiveAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiveAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ReceiveAllButton.Image = Global.My.Resources.Resources.Image14
        Me.ReceiveAllButton.Location = New System.Drawing.Point(134, 233)
        Me.ReceiveAllButton.Name = "RecibirTodoBotonNaranja"
        Me.ReceiveAllButton.Size = New System.Drawing.Size(212, 39)
        Me.ReceiveAllButton.TabIndex = 77
        Me.ReceiveAllButton.Text = "Recibir "
        Me.ReceiveAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReceiptCoverLabel
        '
        Me.ReceiptCoverLabel.BackgroundColor = New Syncfusion.Drawing.BrushInfo(Syncfusion.Drawing.GradientStyle.ForwardDiagonal, System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer)))
        Me.ReceiptCoverLabel.BeforeTouchSize = New System.Drawing.Size(480, 289)
        Me.ReceiptCoverLabel.BorderSides = CType(((((System.Windows.Forms.Border3DSide.Left Or System.Windows.Forms.Border3DSide.Top) _
                    Or System.Windows.Forms.Border3DSide.Right) _
                    Or System.Windows.Forms.Border3DSide.Bottom) _
                    Or System.Windows.Forms.Border3DSide.Bottom), System.Windows.Forms.Border3DSide)
        Me.ReceiptCoverLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReceiptCoverLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiptCoverLabel.Image = Global.My.Resources.Resources.Image15
        Me.ReceiptCoverLabel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ReceiptCoverLabel.Location = New System.Drawing.Point(0, 0)
        Me.ReceiptCoverLabel.Name = "RecepcionTapaLabel"
        Me.ReceiptCoverLabel.Padding = New System.Windows.Forms.Padding(0, 100, 0, 100)
        Me.ReceiptCoverLabel.Size = New System.Drawing.Size(480, 289)
        Me.ReceiptCoverLabel.TabIndex = 78
        Me.ReceiptCoverLabel.Text = "Recepción de ventas"
        Me.ReceiptCoverLabel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(766, 623)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.Size = New System.Drawing.Size(122, 45)
        Me.ExitButton.TabIndex = 0
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPostPanel
        '
        Me.NewPostPanel.Controls.Add(Me.NewPostGroupBox)
        Me.NewPostPanel.Controls.Add(Me.NewPostCoverLabel)
        Me.NewPostPanel.Location = New System.Drawing.Point(7, 14)
        Me.NewPostPanel.Name = "PanelNuevaPublicacion"
        Me.NewPostPanel.Size = New System.Drawing.Size(480, 289)
        Me.NewPostPanel.TabIndex = 85
        '
        'NewPostGroupBox
        '
        Me.NewPostGroupBox.Controls.Add(Me.UnmarkModifiedItemsCheckBox)
        Me.NewPostGroupBox.Controls.Add(Me.Label4)
        Me.NewPostGroupBox.Controls.Add(Me.ApplyDateTimePicker)
        Me.NewPostGroupBox.Controls.Add(Me.TemplateBrowseButton)
        Me.NewPostGroupBox.Controls.Add(Me.DescriptionTextBox)
        Me.NewPostGroupBox.Controls.Add(Me.Label1)
        Me.NewPostGroupBox.Controls.Add(Me.ApplyDateLabel)
        Me.NewPostGroupBox.Controls.Add(Me.TemplateComboEditor)
        Me.NewPostGroupBox.Controls.Add(Me.CloseNewPostButton)
        Me.NewPostGroupBox.Controls.Add(Me.PublishButton)
        Me.NewPostGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPostGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.NewPostGroupBox.Name = "GroupBoxNuevaPublicacion"
        Me.NewPostGroupBox.Size = New System.Drawing.Size(480, 289)
        Me.NewPostGroupBox.TabIndex = 23
        Me.NewPostGroupBox.TabStop = False
        Me.NewPostGroupBox.Text = "Nueva Publicación"
        '
        'UnmarkModifiedItemsCheckBox
        '
        Me.UnmarkModifiedItemsCheckBox.AutoSize = True
        Me.UnmarkModifiedItemsCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UnmarkModifiedItemsCheckBox.Location = New System.Drawing.Point(46, 188)
        Me.UnmarkModifiedItemsCheckBox.Name = "CheckBoxDesmarcarArtModificados"
        Me.UnmarkModifiedItemsCheckBox.Size = New System.Drawing.Size(220, 20)
        Me.UnmarkModifiedItemsCheckBox.TabIndex = 82
        Me.UnmarkModifiedItemsCheckBox.Text = "Desmarcar artículos modificados "
        Me.UnmarkModifiedItemsCheckBox.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(48, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Descripción "
        '
        'ApplyDateTimePicker
        '
        Me.ApplyDateTimePicker.CustomFormat = "dd/MM/yyyy HH:mm"
        Me.ApplyDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ApplyDateTimePicker.Location = New System.Drawing.Point(189, 145)
        Me.ApplyDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.ApplyDateTimePicker.Name = "PickFechaHora"
        Me.ApplyDateTimePicker.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ApplyDateTimePicker.Size = New System.Drawing.Size(245, 22)
        Me.ApplyDateTimePicker.TabIndex = 17
        '
        'TemplateBrowseButton
        '
        Me.TemplateBrowseButton.CausesValidation = False
        Me.TemplateBrowseButton.Cfg01_ControlEnlace = Nothing
        Me.TemplateBrowseButton.Cfg02_FormMto = Nothing
        Me.TemplateBrowseButton.Location = New System.Drawing.Point(394, 76)
        Me.TemplateBrowseButton.Name = "TellaNoBotonMtoplantillaEnvio"
        Me.TemplateBrowseButton.Size = New System.Drawing.Size(39, 24)
        Me.TemplateBrowseButton.TabIndex = 81
        Me.TemplateBrowseButton.TabStop = False
        Me.TemplateBrowseButton.Text = ">>"
        Me.TemplateBrowseButton.UseVisualStyleBackColor = True
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Location = New System.Drawing.Point(189, 112)
        Me.DescriptionTextBox.MaxLength = 20
        Me.DescriptionTextBox.Name = "txtDescripcionPublicacion"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(245, 22)
        Me.DescriptionTextBox.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(48, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 16)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "Plantilla de Envío"
        '
        'ApplyDateLabel
        '
        Me.ApplyDateLabel.AutoSize = True
        Me.ApplyDateLabel.Location = New System.Drawing.Point(48, 150)
        Me.ApplyDateLabel.Name = "LabelFechaPub"
        Me.ApplyDateLabel.Size = New System.Drawing.Size(124, 16)
        Me.ApplyDateLabel.TabIndex = 73
        Me.ApplyDateLabel.Text = "Fecha de aplicación"
        '
        'TemplateComboEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.TemplateComboEditor.Appearance = Appearance1
        Me.TemplateComboEditor.BackColor = System.Drawing.Color.White
        Me.TemplateComboEditor.DataSource = Me.TemplateBindingSource
        Me.TemplateComboEditor.DisplayMember = "Descripcion"
        Me.TemplateComboEditor.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.TemplateComboEditor.Location = New System.Drawing.Point(189, 76)
        Me.TemplateComboEditor.Name = "PlantillaEnvioCabeceraTellaNoEditorCombo"
        Me.TemplateComboEditor.Size = New System.Drawing.Size(199, 24)
        Me.TemplateComboEditor.TabIndex = 76
        Me.TemplateComboEditor.ValueMember = "Codigo"
        '
        'TemplateBindingSource
        '
        Me.TemplateBindingSource.DataMember = "PlantillaEnvioCabecera"
        Me.TemplateBindingSource.DataSource = Me.ShippingOptionsDataSet
        '
        'ShippingOptionsDataSet
        '
        Me.ShippingOptionsDataSet.DataSetName = "DsOpcionesDeEnvio"
        Me.ShippingOptionsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CloseNewPostButton
        '
        Me.CloseNewPostButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseNewPostButton.ConHover = True
        Me.CloseNewPostButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CloseNewPostButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.CloseNewPostButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseNewPostButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CloseNewPostButton.Image = Nothing
        Me.CloseNewPostButton.Location = New System.Drawing.Point(443, 13)
        Me.CloseNewPostButton.Name = "btcCerrarNuevaPublicacion"
        Me.CloseNewPostButton.Size = New System.Drawing.Size(30, 28)
        Me.CloseNewPostButton.TabIndex = 75
        Me.CloseNewPostButton.Text = Nothing
        Me.CloseNewPostButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PublishButton
        '
        Me.PublishButton.BackColor = System.Drawing.Color.Transparent
        Me.PublishButton.ConHover = True
        Me.PublishButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PublishButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.PublishButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PublishButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PublishButton.Image = Global.My.Resources.Resources.Image21
        Me.PublishButton.Location = New System.Drawing.Point(134, 233)
        Me.PublishButton.Name = "btnPublicar"
        Me.PublishButton.Size = New System.Drawing.Size(212, 39)
        Me.PublishButton.TabIndex = 73
        Me.PublishButton.Text = "Publicar"
        Me.PublishButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewPostCoverLabel
        '
        Me.NewPostCoverLabel.BackgroundColor = New Syncfusion.Drawing.BrushInfo(Syncfusion.Drawing.GradientStyle.ForwardDiagonal, System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer)))
        Me.NewPostCoverLabel.BeforeTouchSize = New System.Drawing.Size(480, 289)
        Me.NewPostCoverLabel.BorderSides = CType(((((System.Windows.Forms.Border3DSide.Left Or System.Windows.Forms.Border3DSide.Top) _
                    Or System.Windows.Forms.Border3DSide.Right) _
                    Or System.Windows.Forms.Border3DSide.Bottom) _
                    Or System.Windows.Forms.Border3DSide.Bottom), System.Windows.Forms.Border3DSide)
        Me.NewPostCoverLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewPostCoverLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPostCoverLabel.Image = Global.My.Resources.Resources.Image23
        Me.NewPostCoverLabel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NewPostCoverLabel.Location = New System.Drawing.Point(0, 0)
        Me.NewPostCoverLabel.Name = "NuevaPulicacionTapaLabel"
        Me.NewPostCoverLabel.Padding = New System.Windows.Forms.Padding(0, 100, 0, 100)
        Me.NewPostCoverLabel.Size = New System.Drawing.Size(480, 289)
        Me.NewPostCoverLabel.TabIndex = 73
        Me.NewPostCoverLabel.Text = "Nueva publicación"
        Me.NewPostCoverLabel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FormSincroConsolaCentral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 704)
        Me.Name = "FormSincroConsolaCentral"
        Me.Text = "Consola central de sincronización"
        Me.PanelPpal.ResumeLayout(False)
        Me.ConsolePanel.ResumeLayout(False)
        Me.MessagesPanel.ResumeLayout(False)
        Me.MessagesGroupBox.ResumeLayout(False)
        Me.PostManagementPanel.ResumeLayout(False)
        Me.ShipmentsGroupBox.ResumeLayout(False)
        Me.ReceiptPanel.ResumeLayout(False)
        Me.ReceiptGroupBox.ResumeLayout(False)
        Me.ReceiptGroupBox.PerformLayout()
        Me.NewPostPanel.ResumeLayout(False)
        Me.NewPostGroupBox.ResumeLayout(False)
        Me.NewPostGroupBox.PerformLayout()
        CType(Me.TemplateComboEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemplateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShippingOptionsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConsolePanel As Panel
    Friend WithEvents NewPostGroupBox As GroupBox
    Friend WithEvents PostsListView As ListView
    Friend WithEvents Label4 As Label
    Friend WithEvents DescriptionTextBox As TextBox
    Friend WithEvents ApplyDateTimePicker As DateTimePicker
    Friend WithEvents ReceiptGroupBox As GroupBox
    Friend WithEvents AvailableShipmentsListView As ListView
    Friend WithEvents ReportListBox As ListBox
    Friend WithEvents ApplyDateLabel As Label
    Friend WithEvents ConnectionStatusLabel As Syncfusion.Windows.Forms.Tools.GradientLabel
    Friend WithEvents HelpButton As BotonNaranja
    Friend WithEvents ExitButton As BotonNaranja
    Friend WithEvents PublishButton As BotonNaranja
    Friend WithEvents NewPostCoverLabel As Syncfusion.Windows.Forms.Tools.GradientLabel
    Friend WithEvents CloseNewPostButton As BotonNaranja
    Friend WithEvents ClearLogButton As BotonNaranja
    Friend WithEvents ReceiveAllButton As BotonNaranja
    Friend WithEvents ReceiptCoverLabel As Syncfusion.Windows.Forms.Tools.GradientLabel
    Friend WithEvents DeletePostButton As BotonNaranja
    Friend WithEvents ShipmentsCoverLabel As Syncfusion.Windows.Forms.Tools.GradientLabel
    Friend WithEvents ShipmentsGroupBox As GroupBox
    Friend WithEvents CloseShipmentsButton As BotonNaranja
    Friend WithEvents CloseReceiptsButton As BotonNaranja
    Friend WithEvents MessagesPanel As Panel
    Friend WithEvents PostManagementPanel As Panel
    Friend WithEvents ReceiptPanel As Panel
    Friend WithEvents NewPostPanel As Panel
    Friend WithEvents MessagesGroupBox As GroupBox
    Friend WithEvents MessagesCoverLabel As Syncfusion.Windows.Forms.Tools.GradientLabel
    Friend WithEvents CloseMessagesButton As BotonNaranja
    Friend WithEvents ReceiptIdColumn As ColumnHeader
    Friend WithEvents Fecha As ColumnHeader
    Friend WithEvents ReceiptVersionColumn As ColumnHeader
    Friend WithEvents Terminal As ColumnHeader
    Friend WithEvents Empresa As ColumnHeader
    Friend WithEvents PostIdColumn As ColumnHeader
    Friend WithEvents PostDateColumn As ColumnHeader
    Friend WithEvents Tipo As ColumnHeader
    Friend WithEvents Descripcion As ColumnHeader
    Friend WithEvents PostCompanyColumn As ColumnHeader
    Friend WithEvents Label1 As Label
    Friend WithEvents TemplateComboEditor As TellaNoEditorCombo
    Friend WithEvents TemplateBindingSource As BindingSource
    Friend WithEvents ShippingOptionsDataSet As CapaDatos_Comunicaciones.DsOpcionesDeEnvio
    Friend WithEvents TemplateBrowseButton As TellaNoBotonMto
    Friend WithEvents UnmarkModifiedItemsCheckBox As CheckBox
    Friend WithEvents UnprocessedPackagesButton As BotonNaranja
    Friend WithEvents ReceivedCountLabel As Label
    Friend WithEvents PendingPackagesLabel As Label
End Class
