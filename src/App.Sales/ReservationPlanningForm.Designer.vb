<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservationPlanningForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ReservaXmesa", -1)
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripcionSalon")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DiaYHora")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comensales")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodCliente")
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ButtonPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.InfoPanel = New System.Windows.Forms.Panel
        Me.FinalTimeLabel = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.StartTimeLabel = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.DateLabel = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ShiftLabel = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.RoomNumberLabel = New System.Windows.Forms.Label
        Me.SalonLabel = New System.Windows.Forms.Label
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ReservationGrid = New CapaUtil.TellaNoGrid
        Me.ReservationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReservas = New CapaDatos.DsReservas
        Me.Salon = New CapaUtil.Salon
        Me.SelectedLabel = New System.Windows.Forms.Label
        Me.ReservedLabel = New System.Windows.Forms.Label
        Me.MoreReservationsLabel = New System.Windows.Forms.Label
        Me.MultiSelectPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonPanel.SuspendLayout()
        Me.InfoPanel.SuspendLayout()
        CType(Me.ReservationGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReservas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MultiSelectPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelBotones
        '
        Me.ButtonPanel.AutoSize = True
        Me.ButtonPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonPanel.Controls.Add(Me.InfoPanel)
        Me.ButtonPanel.Controls.Add(Me.ExitButton)
        Me.ButtonPanel.Location = New System.Drawing.Point(224, 577)
        Me.ButtonPanel.Name = "PanelBotones"
        Me.ButtonPanel.Size = New System.Drawing.Size(468, 62)
        Me.ButtonPanel.TabIndex = 7
        '
        'Panel1
        '
        Me.InfoPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPanel.Controls.Add(Me.FinalTimeLabel)
        Me.InfoPanel.Controls.Add(Me.Label8)
        Me.InfoPanel.Controls.Add(Me.StartTimeLabel)
        Me.InfoPanel.Controls.Add(Me.Label6)
        Me.InfoPanel.Controls.Add(Me.DateLabel)
        Me.InfoPanel.Controls.Add(Me.Label3)
        Me.InfoPanel.Controls.Add(Me.ShiftLabel)
        Me.InfoPanel.Controls.Add(Me.Label2)
        Me.InfoPanel.Controls.Add(Me.RoomNumberLabel)
        Me.InfoPanel.Controls.Add(Me.SalonLabel)
        Me.InfoPanel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoPanel.Location = New System.Drawing.Point(3, 3)
        Me.InfoPanel.Name = "Panel1"
        Me.InfoPanel.Size = New System.Drawing.Size(360, 54)
        Me.InfoPanel.TabIndex = 3
        '
        'LabelHoraFinal
        '
        Me.FinalTimeLabel.Location = New System.Drawing.Point(262, 31)
        Me.FinalTimeLabel.Name = "LabelHoraFinal"
        Me.FinalTimeLabel.Size = New System.Drawing.Size(46, 15)
        Me.FinalTimeLabel.TabIndex = 9
        Me.FinalTimeLabel.Text = "22:00"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(172, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 18)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Hora Final"
        '
        'LabelHoraInicial
        '
        Me.StartTimeLabel.Location = New System.Drawing.Point(101, 31)
        Me.StartTimeLabel.Name = "LabelHoraInicial"
        Me.StartTimeLabel.Size = New System.Drawing.Size(46, 15)
        Me.StartTimeLabel.TabIndex = 7
        Me.StartTimeLabel.Text = "22:00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 18)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Hora Inicial"
        '
        'LabelFecha
        '
        Me.DateLabel.Location = New System.Drawing.Point(267, 4)
        Me.DateLabel.Name = "LabelFecha"
        Me.DateLabel.Size = New System.Drawing.Size(80, 15)
        Me.DateLabel.TabIndex = 5
        Me.DateLabel.Text = "11/01/2008"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(206, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Fecha"
        '
        'LabelTurno
        '
        Me.ShiftLabel.Location = New System.Drawing.Point(140, 4)
        Me.ShiftLabel.Name = "LabelTurno"
        Me.ShiftLabel.Size = New System.Drawing.Size(65, 15)
        Me.ShiftLabel.TabIndex = 3
        Me.ShiftLabel.Text = "TODOS"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(91, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Turno"
        '
        'LabelNumSalon
        '
        Me.RoomNumberLabel.Location = New System.Drawing.Point(55, 4)
        Me.RoomNumberLabel.Name = "LabelNumSalon"
        Me.RoomNumberLabel.Size = New System.Drawing.Size(39, 15)
        Me.RoomNumberLabel.TabIndex = 1
        Me.RoomNumberLabel.Text = "999"
        '
        'Label1
        '
        Me.SalonLabel.AutoSize = True
        Me.SalonLabel.Location = New System.Drawing.Point(4, 4)
        Me.SalonLabel.Name = "Label1"
        Me.SalonLabel.Size = New System.Drawing.Size(48, 18)
        Me.SalonLabel.TabIndex = 0
        Me.SalonLabel.Text = "Salón"
        '
        'ZBotonSalir
        '
        Me.ExitButton.Appearance = Appearance22
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(369, 3)
        Me.ExitButton.Name = "ZBotonSalir"
        Me.ExitButton.PressedAppearance = Appearance22
        Me.ExitButton.Size = New System.Drawing.Size(94, 54)
        Me.ExitButton.TabIndex = 2
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ReservaXmesaUltraGrid
        '
        Me.ReservationGrid.ArribaAbajo = False
        Me.ReservationGrid.AsignarLayoutEdicion = False
        Me.ReservationGrid.AsignarLayoutLectura = False
        Me.ReservationGrid.BloquearEdicion = False
        Me.ReservationGrid.DataSource = Me.ReservationBindingSource
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ReservationGrid.DisplayLayout.Appearance = Appearance23
        Me.ReservationGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn115.AutoEdit = False
        UltraGridColumn115.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn115.Header.VisiblePosition = 0
        UltraGridColumn115.Hidden = True
        UltraGridColumn115.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn115.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn115.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn115.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn115.Width = 30
        UltraGridColumn116.AutoEdit = False
        UltraGridColumn116.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn116.Header.VisiblePosition = 7
        UltraGridColumn116.Hidden = True
        UltraGridColumn117.AutoEdit = False
        UltraGridColumn117.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn117.Header.Caption = "Código"
        UltraGridColumn117.Header.VisiblePosition = 1
        UltraGridColumn117.RowLayoutColumnInfo.OriginX = 10
        UltraGridColumn117.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn117.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn117.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn117.Width = 51
        UltraGridColumn118.AutoEdit = False
        UltraGridColumn118.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn118.Header.Caption = "T"
        UltraGridColumn118.Header.VisiblePosition = 2
        UltraGridColumn118.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn118.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn118.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn118.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn118.Width = 19
        UltraGridColumn119.AutoEdit = False
        UltraGridColumn119.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn119.Format = "t"
        UltraGridColumn119.Header.Caption = "Hora"
        UltraGridColumn119.Header.VisiblePosition = 3
        UltraGridColumn119.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn119.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn119.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn119.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn119.Width = 44
        UltraGridColumn120.AutoEdit = False
        UltraGridColumn120.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn120.Header.VisiblePosition = 5
        UltraGridColumn120.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn120.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn120.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(160, 0)
        UltraGridColumn120.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn120.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn120.Width = 187
        UltraGridColumn121.AutoEdit = False
        UltraGridColumn121.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn121.Header.VisiblePosition = 6
        UltraGridColumn121.Hidden = True
        UltraGridColumn122.AutoEdit = False
        UltraGridColumn122.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn122.Header.VisiblePosition = 8
        UltraGridColumn122.Hidden = True
        UltraGridColumn123.AutoEdit = False
        UltraGridColumn123.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn123.Header.Caption = "Pax"
        UltraGridColumn123.Header.VisiblePosition = 4
        UltraGridColumn123.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn123.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn123.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(33, 0)
        UltraGridColumn123.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn123.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn123.Width = 30
        UltraGridColumn124.AutoEdit = False
        UltraGridColumn124.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn124.Header.VisiblePosition = 9
        UltraGridColumn124.Hidden = True
        UltraGridColumn125.AutoEdit = False
        UltraGridColumn125.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn125.Header.VisiblePosition = 10
        UltraGridColumn125.Hidden = True
        UltraGridColumn126.Header.VisiblePosition = 11
        UltraGridColumn126.Hidden = True
        UltraGridColumn126.Width = 57
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126})
        Me.ReservationGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.ReservationGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.ReservationGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.ReservationGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.ExtendFirstCell
        Me.ReservationGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.ReservationGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ReservationGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReservationGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReservationGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Appearance136.BackColor = System.Drawing.Color.Transparent
        Me.ReservationGrid.DisplayLayout.Override.CardAreaAppearance = Appearance136
        Me.ReservationGrid.DisplayLayout.Override.CellPadding = 3
        Appearance137.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance137.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ReservationGrid.DisplayLayout.Override.HeaderAppearance = Appearance137
        Me.ReservationGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance138.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.ReservationGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance138
        Appearance139.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance139.BorderColor = System.Drawing.Color.Yellow
        Appearance139.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ReservationGrid.DisplayLayout.Override.RowAppearance = Appearance139
        Me.ReservationGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance140.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance140.BorderColor = System.Drawing.Color.Black
        Appearance140.ForeColor = System.Drawing.Color.Black
        Me.ReservationGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance140
        Me.ReservationGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReservationGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReservationGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ReservationGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.ReservationGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ReservationGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReservationGrid.Location = New System.Drawing.Point(151, 110)
        Me.ReservationGrid.Name = "ReservaXmesaUltraGrid"
        Me.ReservationGrid.Size = New System.Drawing.Size(335, 125)
        Me.ReservationGrid.TabIndex = 2
        Me.ReservationGrid.Visible = False
        '
        'ReservaXmesaBindingSource
        '
        Me.ReservationBindingSource.DataMember = "ReservaXmesa"
        Me.ReservationBindingSource.DataSource = Me.DsReservas
        '
        'DsReservas
        '
        Me.DsReservas.DataSetName = "DsReservas"
        Me.DsReservas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Salon
        '
        Me.Salon.BackColor = System.Drawing.Color.Transparent
        Me.Salon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Salon.Location = New System.Drawing.Point(0, 0)
        Me.Salon.MinimumSize = New System.Drawing.Size(117, 115)
        Me.Salon.MostrarComensalesSentados = False
        Me.Salon.Name = "Salon"
        Me.Salon.PosicionAutomaticaAlInsertar = True
        Me.Salon.Size = New System.Drawing.Size(948, 698)
        Me.Salon.TabIndex = 0
        Me.Salon.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Salon.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Salon.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Salon.zControlSeleccionado = Nothing
        Me.Salon.zDetalleTextura = 1
        Me.Salon.zIntensidadColor = CType(0, Short)
        Me.Salon.zModoEdicion = False
        Me.Salon.zRecursoFondoSalon = CapaUtil.Salon.EnumRecursosFondoSalon.Ninguno
        Me.Salon.zRutaImagenFondo = ""
        '
        'LabelSeleccionada
        '
        Me.SelectedLabel.BackColor = System.Drawing.Color.Yellow
        Me.SelectedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectedLabel.ForeColor = System.Drawing.Color.Black
        Me.SelectedLabel.Location = New System.Drawing.Point(83, 567)
        Me.SelectedLabel.Name = "LabelSeleccionada"
        Me.SelectedLabel.Size = New System.Drawing.Size(110, 16)
        Me.SelectedLabel.TabIndex = 10
        Me.SelectedLabel.Text = "SELECCIONADA"
        Me.SelectedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelReservada
        '
        Me.ReservedLabel.BackColor = System.Drawing.Color.RoyalBlue
        Me.ReservedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReservedLabel.ForeColor = System.Drawing.Color.White
        Me.ReservedLabel.Location = New System.Drawing.Point(83, 585)
        Me.ReservedLabel.Name = "LabelReservada"
        Me.ReservedLabel.Size = New System.Drawing.Size(110, 16)
        Me.ReservedLabel.TabIndex = 8
        Me.ReservedLabel.Text = "RESERVADA"
        Me.ReservedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMasReservas
        '
        Me.MoreReservationsLabel.BackColor = System.Drawing.Color.Red
        Me.MoreReservationsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MoreReservationsLabel.ForeColor = System.Drawing.Color.White
        Me.MoreReservationsLabel.Location = New System.Drawing.Point(83, 602)
        Me.MoreReservationsLabel.Name = "LabelMasReservas"
        Me.MoreReservationsLabel.Size = New System.Drawing.Size(110, 16)
        Me.MoreReservationsLabel.TabIndex = 9
        Me.MoreReservationsLabel.Text = "+1 RESERVA"
        Me.MoreReservationsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelMultiSeleccion
        '
        Me.MultiSelectPanel.AutoSize = True
        Me.MultiSelectPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MultiSelectPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.MultiSelectPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MultiSelectPanel.Controls.Add(Me.CancelButton)
        Me.MultiSelectPanel.Controls.Add(Me.AcceptButton)
        Me.MultiSelectPanel.Location = New System.Drawing.Point(228, 409)
        Me.MultiSelectPanel.Name = "PanelMultiSeleccion"
        Me.MultiSelectPanel.Size = New System.Drawing.Size(227, 62)
        Me.MultiSelectPanel.TabIndex = 8
        Me.MultiSelectPanel.Visible = False
        '
        'TellaNoBotonCancelar
        '
        Me.CancelButton.Appearance = Appearance29
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(3, 3)
        Me.CancelButton.Name = "TellaNoBotonCancelar"
        Me.CancelButton.PressedAppearance = Appearance29
        Me.CancelButton.Size = New System.Drawing.Size(110, 54)
        Me.CancelButton.TabIndex = 2
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'TellaNoBotonAceptar
        '
        Me.AcceptButton.Appearance = Appearance36
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(119, 3)
        Me.AcceptButton.Name = "TellaNoBotonAceptar"
        Me.AcceptButton.PressedAppearance = Appearance36
        Me.AcceptButton.Size = New System.Drawing.Size(103, 54)
        Me.AcceptButton.TabIndex = 4
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FormTPVReservasPlanning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(948, 698)
        Me.ControlBox = False
        Me.Controls.Add(Me.SelectedLabel)
        Me.Controls.Add(Me.ReservedLabel)
        Me.Controls.Add(Me.MultiSelectPanel)
        Me.Controls.Add(Me.MoreReservationsLabel)
        Me.Controls.Add(Me.ReservationGrid)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.Salon)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTPVReservasPlanning"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ButtonPanel.ResumeLayout(False)
        Me.InfoPanel.ResumeLayout(False)
        Me.InfoPanel.PerformLayout()
        CType(Me.ReservationGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReservas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MultiSelectPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Salon As CapaUtil.Salon
    Friend WithEvents ButtonPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DsReservas As CapaDatos.DsReservas
    Friend WithEvents ReservationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReservationGrid As CapaUtil.TellaNoGrid
    Friend WithEvents InfoPanel As System.Windows.Forms.Panel
    Friend WithEvents SalonLabel As System.Windows.Forms.Label
    Friend WithEvents FinalTimeLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents StartTimeLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ShiftLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RoomNumberLabel As System.Windows.Forms.Label
    Friend WithEvents SelectedLabel As System.Windows.Forms.Label
    Friend WithEvents ReservedLabel As System.Windows.Forms.Label
    Friend WithEvents MoreReservationsLabel As System.Windows.Forms.Label
    Friend WithEvents MultiSelectPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
End Class
