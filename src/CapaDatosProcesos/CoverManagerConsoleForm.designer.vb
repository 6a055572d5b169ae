<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CoverManagerConsoleForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.InitialDateLabel = New System.Windows.Forms.Label()
        Me.FinalDateLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.SeatButton = New CapaRecursos.BotonNaranja()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.InfoPanel = New System.Windows.Forms.Panel()
        Me.IdValueLabel = New System.Windows.Forms.Label()
        Me.IdLabel = New System.Windows.Forms.Label()
        Me.PaymentPanel = New PaymentSummaryControl()
        Me.PaymentsLabel = New System.Windows.Forms.Label()
        Me.PaxValueLabel = New System.Windows.Forms.Label()
        Me.StatusValueLabel = New System.Windows.Forms.Label()
        Me.TablesValueLabel = New System.Windows.Forms.Label()
        Me.RestaurantNoteValue = New System.Windows.Forms.Label()
        Me.RestaurantNoteLabel = New System.Windows.Forms.Label()
        Me.ClientNoteValue = New System.Windows.Forms.Label()
        Me.ClientNoteLabel = New System.Windows.Forms.Label()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.SurnameLabel = New System.Windows.Forms.Label()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.PaxLabel = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.TablesLabel = New System.Windows.Forms.Label()
        Me.DateTimeLabel = New System.Windows.Forms.Label()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.ShowInServiceCheck = New System.Windows.Forms.CheckBox()
        Me.ShowFinishedCheck = New System.Windows.Forms.CheckBox()
        Me.TodayButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialDateValue = New CapaUtil.TellaNoLabelFormat()
        Me.InitialDateButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalDateButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalDateValue = New CapaUtil.TellaNoLabelFormat()
        Me.ReservationGrid = New System.Windows.Forms.DataGridView()
        Me.RecoveringLabel = New System.Windows.Forms.Label()
        Me.BottomPanel.SuspendLayout()
        Me.InfoPanel.SuspendLayout()
        Me.TopPanel.SuspendLayout()
        CType(Me.ReservationGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InitialDateLabel
        '
        Me.InitialDateLabel.AutoSize = True
        Me.InitialDateLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateLabel.Location = New System.Drawing.Point(106, 12)
        Me.InitialDateLabel.Name = "lblFechaInicial"
        Me.InitialDateLabel.Size = New System.Drawing.Size(96, 18)
        Me.InitialDateLabel.TabIndex = 25
        Me.InitialDateLabel.Text = "Fecha inicial"
        Me.InitialDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalDateLabel
        '
        Me.FinalDateLabel.AutoSize = True
        Me.FinalDateLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateLabel.Location = New System.Drawing.Point(396, 12)
        Me.FinalDateLabel.Name = "Label1"
        Me.FinalDateLabel.Size = New System.Drawing.Size(89, 18)
        Me.FinalDateLabel.TabIndex = 26
        Me.FinalDateLabel.Text = "Fecha Final"
        Me.FinalDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Black
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "Titulo"
        Me.TitleLabel.Size = New System.Drawing.Size(1098, 43)
        Me.TitleLabel.TabIndex = 84
        Me.TitleLabel.Text = "Consola CoverManager"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BottomPanel
        '
        Me.BottomPanel.BackColor = System.Drawing.Color.Black
        Me.BottomPanel.Controls.Add(Me.RecoveringLabel)
        Me.BottomPanel.Controls.Add(Me.SeatButton)
        Me.BottomPanel.Controls.Add(Me.ExitButton)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(0, 722)
        Me.BottomPanel.Name = "Panel1"
        Me.BottomPanel.Size = New System.Drawing.Size(1098, 56)
        Me.BottomPanel.TabIndex = 85
        '
        'SeatButton
        '
        Me.SeatButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeatButton.BackColor = System.Drawing.Color.Transparent
        Me.SeatButton.ConHover = True
        Me.SeatButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SeatButton.Enabled = False
        Me.SeatButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeatButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SeatButton.Image = Nothing
        Me.SeatButton.Location = New System.Drawing.Point(483, 9)
        Me.SeatButton.Name = "cmdSentar"
        Me.SeatButton.Size = New System.Drawing.Size(136, 38)
        Me.SeatButton.TabIndex = 84
        Me.SeatButton.Text = "Sentar"
        Me.SeatButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(949, 9)
        Me.ExitButton.Name = "cmdSalir"
        Me.ExitButton.Size = New System.Drawing.Size(136, 38)
        Me.ExitButton.TabIndex = 82
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InfoPanel
        '
        Me.InfoPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InfoPanel.AutoScroll = True
        Me.InfoPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InfoPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPanel.Controls.Add(Me.IdValueLabel)
        Me.InfoPanel.Controls.Add(Me.IdLabel)
        Me.InfoPanel.Controls.Add(Me.PaymentPanel)
        Me.InfoPanel.Controls.Add(Me.PaymentsLabel)
        Me.InfoPanel.Controls.Add(Me.PaxValueLabel)
        Me.InfoPanel.Controls.Add(Me.StatusValueLabel)
        Me.InfoPanel.Controls.Add(Me.TablesValueLabel)
        Me.InfoPanel.Controls.Add(Me.RestaurantNoteValue)
        Me.InfoPanel.Controls.Add(Me.RestaurantNoteLabel)
        Me.InfoPanel.Controls.Add(Me.ClientNoteValue)
        Me.InfoPanel.Controls.Add(Me.ClientNoteLabel)
        Me.InfoPanel.Controls.Add(Me.EmailLabel)
        Me.InfoPanel.Controls.Add(Me.PhoneLabel)
        Me.InfoPanel.Controls.Add(Me.SurnameLabel)
        Me.InfoPanel.Controls.Add(Me.NameLabel)
        Me.InfoPanel.Controls.Add(Me.PaxLabel)
        Me.InfoPanel.Controls.Add(Me.StatusLabel)
        Me.InfoPanel.Controls.Add(Me.TablesLabel)
        Me.InfoPanel.Controls.Add(Me.DateTimeLabel)
        Me.InfoPanel.Location = New System.Drawing.Point(791, 94)
        Me.InfoPanel.Name = "PanelInfo"
        Me.InfoPanel.Size = New System.Drawing.Size(297, 621)
        Me.InfoPanel.TabIndex = 86
        '
        'IdValueLabel
        '
        Me.IdValueLabel.AutoSize = True
        Me.IdValueLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdValueLabel.ForeColor = System.Drawing.Color.Maroon
        Me.IdValueLabel.Location = New System.Drawing.Point(103, 96)
        Me.IdValueLabel.Name = "InfoID"
        Me.IdValueLabel.Size = New System.Drawing.Size(32, 16)
        Me.IdValueLabel.TabIndex = 49
        Me.IdValueLabel.Text = "xxx"
        Me.IdValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IdValueLabel.Visible = False
        '
        'IdLabel
        '
        Me.IdLabel.AutoSize = True
        Me.IdLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdLabel.Location = New System.Drawing.Point(11, 96)
        Me.IdLabel.Name = "lblInfoID"
        Me.IdLabel.Size = New System.Drawing.Size(75, 16)
        Me.IdLabel.TabIndex = 48
        Me.IdLabel.Text = "Id Reserva"
        Me.IdLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IdLabel.Visible = False
        '
        'PaymentPanel
        '
        Me.PaymentPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PaymentPanel.Descripcion = "Mi Descripción"
        Me.PaymentPanel.Location = New System.Drawing.Point(9, 423)
        Me.PaymentPanel.Name = "CoverManagerPanelCobros1"
        Me.PaymentPanel.Precio = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PaymentPanel.Producto = "Mi Producto"
        Me.PaymentPanel.Unidades = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PaymentPanel.Size = New System.Drawing.Size(275, 73)
        Me.PaymentPanel.TabIndex = 47
        Me.PaymentPanel.Visible = False
        '
        'PaymentsLabel
        '
        Me.PaymentsLabel.AutoSize = True
        Me.PaymentsLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentsLabel.Location = New System.Drawing.Point(9, 394)
        Me.PaymentsLabel.Name = "lblInfoPagos"
        Me.PaymentsLabel.Size = New System.Drawing.Size(47, 16)
        Me.PaymentsLabel.TabIndex = 46
        Me.PaymentsLabel.Text = "Pagos"
        Me.PaymentsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentsLabel.Visible = False
        '
        'PaxValueLabel
        '
        Me.PaxValueLabel.AutoSize = True
        Me.PaxValueLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaxValueLabel.ForeColor = System.Drawing.Color.Maroon
        Me.PaxValueLabel.Location = New System.Drawing.Point(103, 33)
        Me.PaxValueLabel.Name = "InfoPax"
        Me.PaxValueLabel.Size = New System.Drawing.Size(32, 16)
        Me.PaxValueLabel.TabIndex = 41
        Me.PaxValueLabel.Text = "xxx"
        Me.PaxValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaxValueLabel.Visible = False
        '
        'StatusValueLabel
        '
        Me.StatusValueLabel.AutoSize = True
        Me.StatusValueLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusValueLabel.ForeColor = System.Drawing.Color.Maroon
        Me.StatusValueLabel.Location = New System.Drawing.Point(103, 75)
        Me.StatusValueLabel.Name = "InfoEstado"
        Me.StatusValueLabel.Size = New System.Drawing.Size(32, 16)
        Me.StatusValueLabel.TabIndex = 40
        Me.StatusValueLabel.Text = "xxx"
        Me.StatusValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StatusValueLabel.Visible = False
        '
        'TablesValueLabel
        '
        Me.TablesValueLabel.AutoSize = True
        Me.TablesValueLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TablesValueLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TablesValueLabel.Location = New System.Drawing.Point(103, 54)
        Me.TablesValueLabel.Name = "InfoMesas"
        Me.TablesValueLabel.Size = New System.Drawing.Size(26, 16)
        Me.TablesValueLabel.TabIndex = 39
        Me.TablesValueLabel.Text = "1,2"
        Me.TablesValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TablesValueLabel.Visible = False
        '
        'RestaurantNoteValue
        '
        Me.RestaurantNoteValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestaurantNoteValue.ForeColor = System.Drawing.Color.Maroon
        Me.RestaurantNoteValue.Location = New System.Drawing.Point(12, 319)
        Me.RestaurantNoteValue.Name = "ComentarioRestaurante"
        Me.RestaurantNoteValue.Size = New System.Drawing.Size(267, 62)
        Me.RestaurantNoteValue.TabIndex = 37
        Me.RestaurantNoteValue.Text = "_ComentarioRestaurante"
        Me.RestaurantNoteValue.Visible = False
        '
        'RestaurantNoteLabel
        '
        Me.RestaurantNoteLabel.AutoSize = True
        Me.RestaurantNoteLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestaurantNoteLabel.Location = New System.Drawing.Point(12, 297)
        Me.RestaurantNoteLabel.Name = "lblComentarioRestaurante"
        Me.RestaurantNoteLabel.Size = New System.Drawing.Size(182, 16)
        Me.RestaurantNoteLabel.TabIndex = 36
        Me.RestaurantNoteLabel.Text = "Comentario del restaurante"
        Me.RestaurantNoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RestaurantNoteLabel.Visible = False
        '
        'ClientNoteValue
        '
        Me.ClientNoteValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientNoteValue.ForeColor = System.Drawing.Color.Maroon
        Me.ClientNoteValue.Location = New System.Drawing.Point(12, 243)
        Me.ClientNoteValue.Name = "ComentarioCliente"
        Me.ClientNoteValue.Size = New System.Drawing.Size(267, 51)
        Me.ClientNoteValue.TabIndex = 35
        Me.ClientNoteValue.Text = "_Comentario Cliente"
        Me.ClientNoteValue.Visible = False
        '
        'ClientNoteLabel
        '
        Me.ClientNoteLabel.AutoSize = True
        Me.ClientNoteLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientNoteLabel.Location = New System.Drawing.Point(12, 221)
        Me.ClientNoteLabel.Name = "lblComentarioCliente"
        Me.ClientNoteLabel.Size = New System.Drawing.Size(153, 16)
        Me.ClientNoteLabel.TabIndex = 34
        Me.ClientNoteLabel.Text = "Comentario del cliente"
        Me.ClientNoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClientNoteLabel.Visible = False
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLabel.ForeColor = System.Drawing.Color.Maroon
        Me.EmailLabel.Location = New System.Drawing.Point(12, 188)
        Me.EmailLabel.Name = "InfoCorreo"
        Me.EmailLabel.Size = New System.Drawing.Size(82, 16)
        Me.EmailLabel.TabIndex = 33
        Me.EmailLabel.Text = "_InfoCorreo"
        Me.EmailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EmailLabel.Visible = False
        '
        'PhoneLabel
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.ForeColor = System.Drawing.Color.Maroon
        Me.PhoneLabel.Location = New System.Drawing.Point(12, 166)
        Me.PhoneLabel.Name = "InfoTelefono"
        Me.PhoneLabel.Size = New System.Drawing.Size(94, 16)
        Me.PhoneLabel.TabIndex = 32
        Me.PhoneLabel.Text = "_InfoTelefono"
        Me.PhoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PhoneLabel.Visible = False
        '
        'SurnameLabel
        '
        Me.SurnameLabel.AutoSize = True
        Me.SurnameLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurnameLabel.ForeColor = System.Drawing.Color.Maroon
        Me.SurnameLabel.Location = New System.Drawing.Point(12, 144)
        Me.SurnameLabel.Name = "InfoApellidos"
        Me.SurnameLabel.Size = New System.Drawing.Size(74, 16)
        Me.SurnameLabel.TabIndex = 31
        Me.SurnameLabel.Text = "_Apellidos"
        Me.SurnameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SurnameLabel.Visible = False
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.ForeColor = System.Drawing.Color.Maroon
        Me.NameLabel.Location = New System.Drawing.Point(12, 122)
        Me.NameLabel.Name = "InfoNombre"
        Me.NameLabel.Size = New System.Drawing.Size(65, 16)
        Me.NameLabel.TabIndex = 30
        Me.NameLabel.Text = "_Nombre"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NameLabel.Visible = False
        '
        'PaxLabel
        '
        Me.PaxLabel.AutoSize = True
        Me.PaxLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaxLabel.Location = New System.Drawing.Point(11, 33)
        Me.PaxLabel.Name = "lblInfoPax"
        Me.PaxLabel.Size = New System.Drawing.Size(84, 16)
        Me.PaxLabel.TabIndex = 29
        Me.PaxLabel.Text = "Nº Personas"
        Me.PaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaxLabel.Visible = False
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(11, 75)
        Me.StatusLabel.Name = "lblInfoEstado"
        Me.StatusLabel.Size = New System.Drawing.Size(50, 16)
        Me.StatusLabel.TabIndex = 28
        Me.StatusLabel.Text = "Estado"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StatusLabel.Visible = False
        '
        'TablesLabel
        '
        Me.TablesLabel.AutoSize = True
        Me.TablesLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TablesLabel.Location = New System.Drawing.Point(11, 54)
        Me.TablesLabel.Name = "lblInfoMesas"
        Me.TablesLabel.Size = New System.Drawing.Size(55, 16)
        Me.TablesLabel.TabIndex = 27
        Me.TablesLabel.Text = "Mesa(s)"
        Me.TablesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TablesLabel.Visible = False
        '
        'DateTimeLabel
        '
        Me.DateTimeLabel.AutoSize = True
        Me.DateTimeLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DateTimeLabel.Location = New System.Drawing.Point(12, 9)
        Me.DateTimeLabel.Name = "InfoFechaHora"
        Me.DateTimeLabel.Size = New System.Drawing.Size(102, 19)
        Me.DateTimeLabel.TabIndex = 26
        Me.DateTimeLabel.Text = "_FechaHora"
        Me.DateTimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DateTimeLabel.Visible = False
        '
        'TopPanel
        '
        Me.TopPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TopPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopPanel.Controls.Add(Me.ShowInServiceCheck)
        Me.TopPanel.Controls.Add(Me.ShowFinishedCheck)
        Me.TopPanel.Controls.Add(Me.TodayButton)
        Me.TopPanel.Controls.Add(Me.InitialDateValue)
        Me.TopPanel.Controls.Add(Me.InitialDateButton)
        Me.TopPanel.Controls.Add(Me.FinalDateButton)
        Me.TopPanel.Controls.Add(Me.FinalDateLabel)
        Me.TopPanel.Controls.Add(Me.InitialDateLabel)
        Me.TopPanel.Controls.Add(Me.FinalDateValue)
        Me.TopPanel.Location = New System.Drawing.Point(12, 46)
        Me.TopPanel.Name = "PanelTop"
        Me.TopPanel.Size = New System.Drawing.Size(1076, 43)
        Me.TopPanel.TabIndex = 87
        '
        'ShowInServiceCheck
        '
        Me.ShowInServiceCheck.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ShowInServiceCheck.AutoSize = True
        Me.ShowInServiceCheck.Checked = True
        Me.ShowInServiceCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowInServiceCheck.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowInServiceCheck.Location = New System.Drawing.Point(831, 11)
        Me.ShowInServiceCheck.Name = "checkVerEnServicio"
        Me.ShowInServiceCheck.Size = New System.Drawing.Size(136, 21)
        Me.ShowInServiceCheck.TabIndex = 79
        Me.ShowInServiceCheck.Text = "Ver ""En Servicio"""
        Me.ShowInServiceCheck.UseVisualStyleBackColor = True
        '
        'ShowFinishedCheck
        '
        Me.ShowFinishedCheck.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ShowFinishedCheck.AutoSize = True
        Me.ShowFinishedCheck.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowFinishedCheck.Location = New System.Drawing.Point(687, 11)
        Me.ShowFinishedCheck.Name = "checkVerFinalizadas"
        Me.ShowFinishedCheck.Size = New System.Drawing.Size(126, 21)
        Me.ShowFinishedCheck.TabIndex = 78
        Me.ShowFinishedCheck.Text = "Ver Finalizadas"
        Me.ShowFinishedCheck.UseVisualStyleBackColor = True
        '
        'TodayButton
        '
        Me.TodayButton.BackColor = System.Drawing.Color.Transparent
        Me.TodayButton.CausesValidation = False
        Me.TodayButton.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayButton.Location = New System.Drawing.Point(12, 8)
        Me.TodayButton.Name = "cmdFechaHoy"
        Me.TodayButton.Size = New System.Drawing.Size(68, 27)
        Me.TodayButton.TabIndex = 77
        Me.TodayButton.TabStop = False
        Me.TodayButton.Text = "Hoy"
        Me.TodayButton.UseVisualStyleBackColor = False
        '
        'InitialDateValue
        '
        Me.InitialDateValue.BackColor = System.Drawing.Color.White
        Me.InitialDateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialDateValue.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateValue.Location = New System.Drawing.Point(205, 10)
        Me.InitialDateValue.Name = "FechaInicial"
        Me.InitialDateValue.Size = New System.Drawing.Size(106, 22)
        Me.InitialDateValue.TabIndex = 74
        Me.InitialDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialDateValue.Value = Nothing
        Me.InitialDateValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialDateButton
        '
        Me.InitialDateButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialDateButton.CausesValidation = False
        Me.InitialDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateButton.Location = New System.Drawing.Point(317, 10)
        Me.InitialDateButton.Name = "BuscarFechaInicial"
        Me.InitialDateButton.Size = New System.Drawing.Size(51, 22)
        Me.InitialDateButton.TabIndex = 73
        Me.InitialDateButton.TabStop = False
        Me.InitialDateButton.Text = ". . ."
        Me.InitialDateButton.UseVisualStyleBackColor = False
        '
        'FinalDateButton
        '
        Me.FinalDateButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalDateButton.CausesValidation = False
        Me.FinalDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateButton.Location = New System.Drawing.Point(598, 10)
        Me.FinalDateButton.Name = "BuscarFechaFinal"
        Me.FinalDateButton.Size = New System.Drawing.Size(51, 22)
        Me.FinalDateButton.TabIndex = 75
        Me.FinalDateButton.TabStop = False
        Me.FinalDateButton.Text = ". . ."
        Me.FinalDateButton.UseVisualStyleBackColor = False
        '
        'FinalDateValue
        '
        Me.FinalDateValue.BackColor = System.Drawing.Color.White
        Me.FinalDateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalDateValue.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateValue.Location = New System.Drawing.Point(486, 10)
        Me.FinalDateValue.Name = "FechaFinal"
        Me.FinalDateValue.Size = New System.Drawing.Size(106, 22)
        Me.FinalDateValue.TabIndex = 76
        Me.FinalDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalDateValue.Value = Nothing
        Me.FinalDateValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'ReservationGrid
        '
        Me.ReservationGrid.AllowUserToAddRows = False
        Me.ReservationGrid.AllowUserToDeleteRows = False
        Me.ReservationGrid.AllowUserToOrderColumns = True
        Me.ReservationGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReservationGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReservationGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ReservationGrid.Location = New System.Drawing.Point(12, 94)
        Me.ReservationGrid.Name = "GridReservas"
        Me.ReservationGrid.ReadOnly = True
        Me.ReservationGrid.Size = New System.Drawing.Size(773, 621)
        Me.ReservationGrid.TabIndex = 83
        '
        'RecoveringLabel
        '
        Me.RecoveringLabel.BackColor = System.Drawing.Color.Red
        Me.RecoveringLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecoveringLabel.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.RecoveringLabel.Location = New System.Drawing.Point(16, 12)
        Me.RecoveringLabel.Name = "_lblRecuperando"
        Me.RecoveringLabel.Size = New System.Drawing.Size(452, 32)
        Me.RecoveringLabel.TabIndex = 85
        Me.RecoveringLabel.Text = "Recuperando datos de CoverManager"
        Me.RecoveringLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecoveringLabel.Visible = False
        '
        'CoverManagerConsoleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1098, 778)
        Me.ControlBox = False
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.InfoPanel)
        Me.Controls.Add(Me.BottomPanel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ReservationGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCoverManager_Consola"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.BottomPanel.ResumeLayout(False)
        Me.InfoPanel.ResumeLayout(False)
        Me.InfoPanel.PerformLayout()
        Me.TopPanel.ResumeLayout(False)
        Me.TopPanel.PerformLayout()
        CType(Me.ReservationGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents InitialDateLabel As Label
    Friend WithEvents FinalDateLabel As Label
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents InitialDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialDateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FinalDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalDateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReservationGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TodayButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TitleLabel As Label
    Friend WithEvents BottomPanel As Panel
    Friend WithEvents SeatButton As CapaRecursos.BotonNaranja
    Friend WithEvents InfoPanel As Panel
    Friend WithEvents TopPanel As Panel
    Friend WithEvents PaymentsLabel As Label
    Friend WithEvents PaxValueLabel As Label
    Friend WithEvents StatusValueLabel As Label
    Friend WithEvents TablesValueLabel As Label
    Friend WithEvents RestaurantNoteValue As Label
    Friend WithEvents RestaurantNoteLabel As Label
    Friend WithEvents ClientNoteValue As Label
    Friend WithEvents ClientNoteLabel As Label
    Friend WithEvents EmailLabel As Label
    Friend WithEvents PhoneLabel As Label
    Friend WithEvents SurnameLabel As Label
    Friend WithEvents NameLabel As Label
    Friend WithEvents PaxLabel As Label
    Friend WithEvents StatusLabel As Label
    Friend WithEvents TablesLabel As Label
    Friend WithEvents DateTimeLabel As Label
    Friend WithEvents PaymentPanel As PaymentSummaryControl
    Friend WithEvents IdValueLabel As Label
    Friend WithEvents IdLabel As Label
    Friend WithEvents ShowInServiceCheck As CheckBox
    Friend WithEvents ShowFinishedCheck As CheckBox
    Friend WithEvents RecoveringLabel As Label
End Class
