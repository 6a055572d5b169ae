<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TableMapForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ReceiptLabel = New System.Windows.Forms.Label()
        Me.OccupiedLabel = New System.Windows.Forms.Label()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.BalanceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ChangeRoomButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ParkedTicketsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ParkWithoutStoolButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.JoinTablesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SalonPanel = New CapaUtil.Salon()
        Me.JoinTablesPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.JoinButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SeparateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EndJoinButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentsLabel = New System.Windows.Forms.Label()
        Me.ButtonPanel.SuspendLayout()
        Me.JoinTablesPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReceiptLabel
        '
        Me.ReceiptLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.ReceiptLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReceiptLabel.ForeColor = System.Drawing.Color.White
        Me.ReceiptLabel.Location = New System.Drawing.Point(143, 687)
        Me.ReceiptLabel.Name = "LabelComprobante"
        Me.ReceiptLabel.Size = New System.Drawing.Size(110, 16)
        Me.ReceiptLabel.TabIndex = 4
        Me.ReceiptLabel.Text = "COMPROBANTE"
        Me.ReceiptLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OccupiedLabel
        '
        Me.OccupiedLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.OccupiedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OccupiedLabel.ForeColor = System.Drawing.Color.Black
        Me.OccupiedLabel.Location = New System.Drawing.Point(143, 704)
        Me.OccupiedLabel.Name = "LabelOcupada"
        Me.OccupiedLabel.Size = New System.Drawing.Size(110, 16)
        Me.OccupiedLabel.TabIndex = 5
        Me.OccupiedLabel.Text = "OCUPADA"
        Me.OccupiedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonPanel
        '
        Me.ButtonPanel.AutoSize = True
        Me.ButtonPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonPanel.Controls.Add(Me.BalanceButton)
        Me.ButtonPanel.Controls.Add(Me.ChangeRoomButton)
        Me.ButtonPanel.Controls.Add(Me.ParkedTicketsButton)
        Me.ButtonPanel.Controls.Add(Me.ParkWithoutStoolButton)
        Me.ButtonPanel.Controls.Add(Me.JoinTablesButton)
        Me.ButtonPanel.Controls.Add(Me.CancelButton)
        Me.ButtonPanel.Location = New System.Drawing.Point(275, 670)
        Me.ButtonPanel.Name = "PanelBotones"
        Me.ButtonPanel.Size = New System.Drawing.Size(613, 48)
        Me.ButtonPanel.TabIndex = 6
        '
        'BalanceButton
        '
        Appearance54.AlphaLevel = CType(255, Short)
        Appearance54.BackColor = System.Drawing.Color.Empty
        Appearance54.BackColor2 = System.Drawing.Color.Empty
        Appearance54.BackGradientAlignment = Infragistics.Win.GradientAlignment.BackwardDiagonal
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance54.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance54.BorderColor = System.Drawing.Color.Empty
        Appearance54.BorderColor2 = System.Drawing.Color.Empty
        Appearance54.BorderColor3DBase = System.Drawing.Color.Empty
        Appearance54.ForeColor = System.Drawing.Color.White
        Me.BalanceButton.Appearance = Appearance54
        Me.BalanceButton.BackColor = System.Drawing.Color.Transparent
        Me.BalanceButton.ConHover = True
        Me.BalanceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BalanceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BalanceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BalanceButton.Image = Nothing
        Me.BalanceButton.Location = New System.Drawing.Point(3, 3)
        Me.BalanceButton.Name = "ZBotonSaldo"
        Me.BalanceButton.PressedAppearance = Appearance54
        Me.BalanceButton.Size = New System.Drawing.Size(78, 42)
        Me.BalanceButton.TabIndex = 2
        Me.BalanceButton.Text = "SALDO"
        Me.BalanceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BalanceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ChangeRoomButton
        '
        Appearance55.AlphaLevel = CType(255, Short)
        Appearance55.BackColor = System.Drawing.Color.Empty
        Appearance55.BackColor2 = System.Drawing.Color.Empty
        Appearance55.BackGradientAlignment = Infragistics.Win.GradientAlignment.BackwardDiagonal
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance55.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance55.BorderColor = System.Drawing.Color.Empty
        Appearance55.BorderColor2 = System.Drawing.Color.Empty
        Appearance55.BorderColor3DBase = System.Drawing.Color.Empty
        Appearance55.ForeColor = System.Drawing.Color.White
        Me.ChangeRoomButton.Appearance = Appearance55
        Me.ChangeRoomButton.BackColor = System.Drawing.Color.Transparent
        Me.ChangeRoomButton.ConHover = True
        Me.ChangeRoomButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ChangeRoomButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeRoomButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ChangeRoomButton.Image = Nothing
        Me.ChangeRoomButton.Location = New System.Drawing.Point(87, 3)
        Me.ChangeRoomButton.Name = "ZBotonCambiarSalon"
        Me.ChangeRoomButton.PressedAppearance = Appearance55
        Me.ChangeRoomButton.Size = New System.Drawing.Size(78, 42)
        Me.ChangeRoomButton.TabIndex = 1
        Me.ChangeRoomButton.Text = "SALÓN"
        Me.ChangeRoomButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChangeRoomButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ParkedTicketsButton
        '
        Appearance77.AlphaLevel = CType(255, Short)
        Appearance77.BackColor = System.Drawing.Color.Empty
        Appearance77.BackColor2 = System.Drawing.Color.Empty
        Appearance77.BackGradientAlignment = Infragistics.Win.GradientAlignment.BackwardDiagonal
        Appearance77.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance77.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance77.BorderColor = System.Drawing.Color.Empty
        Appearance77.BorderColor2 = System.Drawing.Color.Empty
        Appearance77.BorderColor3DBase = System.Drawing.Color.Empty
        Appearance77.ForeColor = System.Drawing.Color.White
        Me.ParkedTicketsButton.Appearance = Appearance77
        Me.ParkedTicketsButton.BackColor = System.Drawing.Color.Transparent
        Me.ParkedTicketsButton.ConHover = True
        Me.ParkedTicketsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ParkedTicketsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParkedTicketsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ParkedTicketsButton.Image = Nothing
        Me.ParkedTicketsButton.Location = New System.Drawing.Point(171, 3)
        Me.ParkedTicketsButton.Name = "ZBotonTicketsAparcados"
        Me.ParkedTicketsButton.PressedAppearance = Appearance77
        Me.ParkedTicketsButton.Size = New System.Drawing.Size(104, 42)
        Me.ParkedTicketsButton.TabIndex = 3
        Me.ParkedTicketsButton.Text = "TICKETS APARCADOS"
        Me.ParkedTicketsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ParkedTicketsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ParkWithoutStoolButton
        '
        Appearance117.AlphaLevel = CType(255, Short)
        Appearance117.BackColor = System.Drawing.Color.Empty
        Appearance117.BackColor2 = System.Drawing.Color.Empty
        Appearance117.BackGradientAlignment = Infragistics.Win.GradientAlignment.BackwardDiagonal
        Appearance117.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance117.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance117.BorderColor = System.Drawing.Color.Empty
        Appearance117.BorderColor2 = System.Drawing.Color.Empty
        Appearance117.BorderColor3DBase = System.Drawing.Color.Empty
        Appearance117.ForeColor = System.Drawing.Color.White
        Me.ParkWithoutStoolButton.Appearance = Appearance117
        Me.ParkWithoutStoolButton.BackColor = System.Drawing.Color.Transparent
        Me.ParkWithoutStoolButton.ConHover = True
        Me.ParkWithoutStoolButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ParkWithoutStoolButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParkWithoutStoolButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ParkWithoutStoolButton.Image = Nothing
        Me.ParkWithoutStoolButton.Location = New System.Drawing.Point(281, 3)
        Me.ParkWithoutStoolButton.Name = "ZBotonAparcarSinTaburete"
        Me.ParkWithoutStoolButton.PressedAppearance = Appearance117
        Me.ParkWithoutStoolButton.Size = New System.Drawing.Size(104, 42)
        Me.ParkWithoutStoolButton.TabIndex = 4
        Me.ParkWithoutStoolButton.Text = "APARCAR SIN TABURETE"
        Me.ParkWithoutStoolButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ParkWithoutStoolButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.ParkWithoutStoolButton.Visible = False
        '
        'JoinTablesButton
        '
        Appearance107.AlphaLevel = CType(255, Short)
        Appearance107.BackColor = System.Drawing.Color.Empty
        Appearance107.BackColor2 = System.Drawing.Color.Empty
        Appearance107.BackGradientAlignment = Infragistics.Win.GradientAlignment.BackwardDiagonal
        Appearance107.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance107.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance107.BorderColor = System.Drawing.Color.Empty
        Appearance107.BorderColor2 = System.Drawing.Color.Empty
        Appearance107.BorderColor3DBase = System.Drawing.Color.Empty
        Appearance107.ForeColor = System.Drawing.Color.White
        Me.JoinTablesButton.Appearance = Appearance107
        Me.JoinTablesButton.BackColor = System.Drawing.Color.Transparent
        Me.JoinTablesButton.ConHover = True
        Me.JoinTablesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.JoinTablesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JoinTablesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.JoinTablesButton.Image = Nothing
        Me.JoinTablesButton.Location = New System.Drawing.Point(391, 3)
        Me.JoinTablesButton.Name = "TellaNoBotonJuntarMesas"
        Me.JoinTablesButton.PressedAppearance = Appearance107
        Me.JoinTablesButton.Size = New System.Drawing.Size(78, 42)
        Me.JoinTablesButton.TabIndex = 5
        Me.JoinTablesButton.Text = "JUNTAR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MESAS"
        Me.JoinTablesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JoinTablesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelButton
        '
        Appearance13.AlphaLevel = CType(255, Short)
        Appearance13.BackColor = System.Drawing.Color.Empty
        Appearance13.BackColor2 = System.Drawing.Color.Empty
        Appearance13.BackGradientAlignment = Infragistics.Win.GradientAlignment.BackwardDiagonal
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.BorderColor = System.Drawing.Color.Empty
        Appearance13.BorderColor2 = System.Drawing.Color.Empty
        Appearance13.BorderColor3DBase = System.Drawing.Color.Empty
        Appearance13.ForeColor = System.Drawing.Color.White
        Me.CancelButton.Appearance = Appearance13
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(475, 3)
        Me.CancelButton.Name = "ZBotonCancelar"
        Me.CancelButton.PressedAppearance = Appearance13
        Me.CancelButton.Size = New System.Drawing.Size(135, 42)
        Me.CancelButton.TabIndex = 0
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'SalonPanel
        '
        Me.SalonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SalonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SalonPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonPanel.Location = New System.Drawing.Point(0, 0)
        Me.SalonPanel.MinimumSize = New System.Drawing.Size(100, 100)
        Me.SalonPanel.MostrarComensalesSentados = False
        Me.SalonPanel.Name = "Salon"
        Me.SalonPanel.PosicionAutomaticaAlInsertar = True
        Me.SalonPanel.Size = New System.Drawing.Size(1000, 750)
        Me.SalonPanel.TabIndex = 0
        Me.SalonPanel.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.SalonPanel.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.SalonPanel.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SalonPanel.zControlSeleccionado = Nothing
        Me.SalonPanel.zDetalleTextura = 1.0R
        Me.SalonPanel.zIntensidadColor = CType(0, Short)
        Me.SalonPanel.zModoEdicion = False
        Me.SalonPanel.zRecursoFondoSalon = CapaUtil.Salon.EnumRecursosFondoSalon.Ninguno
        Me.SalonPanel.zRutaImagenFondo = ""
        '
        'JoinTablesPanel
        '
        Me.JoinTablesPanel.AutoSize = True
        Me.JoinTablesPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.JoinTablesPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.JoinTablesPanel.Controls.Add(Me.JoinButton)
        Me.JoinTablesPanel.Controls.Add(Me.SeparateButton)
        Me.JoinTablesPanel.Controls.Add(Me.EndJoinButton)
        Me.JoinTablesPanel.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.JoinTablesPanel.Location = New System.Drawing.Point(278, 623)
        Me.JoinTablesPanel.Name = "FlowLayoutPanelJuntarMesas"
        Me.JoinTablesPanel.Size = New System.Drawing.Size(283, 48)
        Me.JoinTablesPanel.TabIndex = 7
        Me.JoinTablesPanel.Visible = False
        '
        'JoinButton
        '
        Appearance9.AlphaLevel = CType(255, Short)
        Appearance9.BackColor = System.Drawing.Color.Empty
        Appearance9.BackColor2 = System.Drawing.Color.Empty
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.BackwardDiagonal
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance9.BorderColor = System.Drawing.Color.Empty
        Appearance9.BorderColor2 = System.Drawing.Color.Empty
        Appearance9.BorderColor3DBase = System.Drawing.Color.Empty
        Appearance9.ForeColor = System.Drawing.Color.White
        Me.JoinButton.Appearance = Appearance9
        Me.JoinButton.BackColor = System.Drawing.Color.Transparent
        Me.JoinButton.ConHover = True
        Me.JoinButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.JoinButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JoinButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.JoinButton.Image = Nothing
        Me.JoinButton.Location = New System.Drawing.Point(202, 3)
        Me.JoinButton.Name = "TellaNoBotonJuntar"
        Me.JoinButton.PressedAppearance = Appearance9
        Me.JoinButton.Size = New System.Drawing.Size(78, 42)
        Me.JoinButton.TabIndex = 6
        Me.JoinButton.Text = "JUNTAR"
        Me.JoinButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JoinButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SeparateButton
        '
        Appearance10.AlphaLevel = CType(255, Short)
        Appearance10.BackColor = System.Drawing.Color.Empty
        Appearance10.BackColor2 = System.Drawing.Color.Empty
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.BackwardDiagonal
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance10.BorderColor = System.Drawing.Color.Empty
        Appearance10.BorderColor2 = System.Drawing.Color.Empty
        Appearance10.BorderColor3DBase = System.Drawing.Color.Empty
        Appearance10.ForeColor = System.Drawing.Color.White
        Me.SeparateButton.Appearance = Appearance10
        Me.SeparateButton.BackColor = System.Drawing.Color.Transparent
        Me.SeparateButton.ConHover = True
        Me.SeparateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SeparateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SeparateButton.Image = Nothing
        Me.SeparateButton.Location = New System.Drawing.Point(118, 3)
        Me.SeparateButton.Name = "TellaNoBotonSeparar"
        Me.SeparateButton.PressedAppearance = Appearance10
        Me.SeparateButton.Size = New System.Drawing.Size(78, 42)
        Me.SeparateButton.TabIndex = 7
        Me.SeparateButton.Text = "SEPARAR"
        Me.SeparateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeparateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'EndJoinButton
        '
        Appearance11.AlphaLevel = CType(255, Short)
        Appearance11.BackColor = System.Drawing.Color.Empty
        Appearance11.BackColor2 = System.Drawing.Color.Empty
        Appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.BackwardDiagonal
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance11.BorderColor = System.Drawing.Color.Empty
        Appearance11.BorderColor2 = System.Drawing.Color.Empty
        Appearance11.BorderColor3DBase = System.Drawing.Color.Empty
        Appearance11.ForeColor = System.Drawing.Color.White
        Me.EndJoinButton.Appearance = Appearance11
        Me.EndJoinButton.BackColor = System.Drawing.Color.Transparent
        Me.EndJoinButton.ConHover = True
        Me.EndJoinButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndJoinButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndJoinButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.EndJoinButton.Image = Nothing
        Me.EndJoinButton.Location = New System.Drawing.Point(3, 3)
        Me.EndJoinButton.Name = "TellaNoBotonFinJuntar"
        Me.EndJoinButton.PressedAppearance = Appearance11
        Me.EndJoinButton.Size = New System.Drawing.Size(109, 42)
        Me.EndJoinButton.TabIndex = 8
        Me.EndJoinButton.Text = "FIN JUNTAR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SEPARAR"
        Me.EndJoinButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndJoinButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PaymentsLabel
        '
        Me.PaymentsLabel.BackColor = System.Drawing.Color.Maroon
        Me.PaymentsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentsLabel.ForeColor = System.Drawing.Color.White
        Me.PaymentsLabel.Location = New System.Drawing.Point(143, 670)
        Me.PaymentsLabel.Name = "LabelPagos"
        Me.PaymentsLabel.Size = New System.Drawing.Size(110, 16)
        Me.PaymentsLabel.TabIndex = 8
        Me.PaymentsLabel.Text = "PAGOS"
        Me.PaymentsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableMapForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 750)
        Me.ControlBox = False
        Me.Controls.Add(Me.PaymentsLabel)
        Me.Controls.Add(Me.JoinTablesPanel)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.OccupiedLabel)
        Me.Controls.Add(Me.ReceiptLabel)
        Me.Controls.Add(Me.SalonPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1000, 750)
        Me.Name = "FormTPVMostrarSalon"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ButtonPanel.ResumeLayout(False)
        Me.JoinTablesPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SalonPanel As CapaUtil.Salon
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ChangeRoomButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BalanceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReceiptLabel As System.Windows.Forms.Label
    Friend WithEvents OccupiedLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents ButtonPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ParkedTicketsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ParkWithoutStoolButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents JoinTablesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents JoinTablesPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents JoinButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SeparateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndJoinButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PaymentsLabel As System.Windows.Forms.Label
End Class
