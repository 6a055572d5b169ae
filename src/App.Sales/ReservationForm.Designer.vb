Partial Class ReservationForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Reservas_Mesas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Reserva")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Reservas_Productos", -1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Reserva")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Articulo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TableLabel = New System.Windows.Forms.Label()
        Me.ClientCodeLabel = New System.Windows.Forms.Label()
        Me.ShiftLabel = New System.Windows.Forms.Label()
        Me.DateTimeLabel = New System.Windows.Forms.Label()
        Me.NotesLabel = New System.Windows.Forms.Label()
        Me.ClientLabel = New System.Windows.Forms.Label()
        Me.Phone1Label = New System.Windows.Forms.Label()
        Me.Phone2Label = New System.Windows.Forms.Label()
        Me.HourLabel = New System.Windows.Forms.Label()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.GuestsLabel = New System.Windows.Forms.Label()
        Me.SalonLabel = New System.Windows.Forms.Label()
        Me.DayHourEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.ReservationHeaderSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReservas = New CapaDatos.DsReservas()
        Me.DiaYHoraUltraDateTimeEditor2 = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ShiftBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RoomBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EditTimePanel = New System.Windows.Forms.Panel()
        Me.MinuteMinusButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HourPlusButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MinutePlusButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonHoraMenos = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NotasTextBox = New System.Windows.Forms.TextBox()
        Me.Telefono2TextBox = New System.Windows.Forms.TextBox()
        Me.Telefono1TextBox = New System.Windows.Forms.TextBox()
        Me.ClienteTextBox = New System.Windows.Forms.TextBox()
        Me.DateTimeEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.MultiTableGroup = New System.Windows.Forms.GroupBox()
        Me.ShowRoomJoinTablesButton = New CapaUtil.TellaNoBotonClick()
        Me.DeleteTableButton = New CapaUtil.TellaNoBotonClick()
        Me.PreviousTablePageButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NextTableButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TablesGrid = New CapaUtil.TellaNoGrid()
        Me.TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AddTableButton = New CapaUtil.TellaNoBotonClick()
        Me.NextTablePageButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TableEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.PreviousTableButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SingleTableGroup = New System.Windows.Forms.GroupBox()
        Me.ShowRoomSingleTableButton = New CapaUtil.TellaNoBotonClick()
        Me.SingleTableLabel = New System.Windows.Forms.Label()
        Me.SingleTableEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.NextProductButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PreviousProductPageButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NextProductPageButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PreviousProductButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ChooseClientButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectRoomButton = New CapaUtil.TellaNoBotonClick()
        Me.ReserveItemsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ProductsGrid = New CapaUtil.TellaNoGrid()
        Me.ProductBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShiftButton = New CapaUtil.TellaNoBotonClick()
        Me.ShiftEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.EditTimeButton = New CapaUtil.TellaNoBotonClick()
        Me.SalonUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico()
        Me.GuestsEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.SelectDateButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LowerPanel = New System.Windows.Forms.Panel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ConsultButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ShowRoomPlanButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NewReservationButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReceiptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.DayHourEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationHeaderSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReservas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiaYHoraUltraDateTimeEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EditTimePanel.SuspendLayout()
        CType(Me.DateTimeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MultiTableGroup.SuspendLayout()
        CType(Me.TablesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SingleTableGroup.SuspendLayout()
        CType(Me.SingleTableEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.ProductsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalonUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuestsEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LowerPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.ConsultButton)
        Me.PanelPie.Controls.Add(Me.SaveButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.ReceiptButton)
        Me.PanelPie.Controls.Add(Me.ShowRoomPlanButton)
        Me.PanelPie.Controls.Add(Me.NewReservationButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 615)
        Me.PanelPie.Size = New System.Drawing.Size(1008, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.LowerPanel)
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Controls.Add(Me.TouchKeyboard)
        Me.PanelPpal.Size = New System.Drawing.Size(1008, 684)
        Me.PanelPpal.Controls.SetChildIndex(Me.TouchKeyboard, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.LowerPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'TableLabel
        '
        Me.TableLabel.AutoSize = True
        Me.TableLabel.Location = New System.Drawing.Point(181, 59)
        Me.TableLabel.Name = "MesaLabel"
        Me.TableLabel.Size = New System.Drawing.Size(49, 19)
        Me.TableLabel.TabIndex = 48
        Me.TableLabel.Text = "Mesa"
        '
        'ClientCodeLabel
        '
        Me.ClientCodeLabel.AutoSize = True
        Me.ClientCodeLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCodeLabel.Location = New System.Drawing.Point(8, 131)
        Me.ClientCodeLabel.Name = "CodClienteLabel"
        Me.ClientCodeLabel.Size = New System.Drawing.Size(102, 16)
        Me.ClientCodeLabel.TabIndex = 68
        Me.ClientCodeLabel.Text = "Código Cliente"
        '
        'ShiftLabel
        '
        Me.ShiftLabel.AutoSize = True
        Me.ShiftLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftLabel.Location = New System.Drawing.Point(8, 72)
        Me.ShiftLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ShiftLabel.Name = "TurnoLabel"
        Me.ShiftLabel.Size = New System.Drawing.Size(44, 16)
        Me.ShiftLabel.TabIndex = 25
        Me.ShiftLabel.Text = "Turno"
        '
        'DateTimeLabel
        '
        Me.DateTimeLabel.AutoSize = True
        Me.DateTimeLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeLabel.Location = New System.Drawing.Point(8, 43)
        Me.DateTimeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DateTimeLabel.Name = "DiaYHoraLabel"
        Me.DateTimeLabel.Size = New System.Drawing.Size(29, 16)
        Me.DateTimeLabel.TabIndex = 27
        Me.DateTimeLabel.Text = "Día"
        '
        'NotesLabel
        '
        Me.NotesLabel.AutoSize = True
        Me.NotesLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesLabel.Location = New System.Drawing.Point(11, 300)
        Me.NotesLabel.Name = "NotasLabel"
        Me.NotesLabel.Size = New System.Drawing.Size(43, 16)
        Me.NotesLabel.TabIndex = 65
        Me.NotesLabel.Text = "Notas"
        '
        'ClientLabel
        '
        Me.ClientLabel.AutoSize = True
        Me.ClientLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientLabel.Location = New System.Drawing.Point(8, 159)
        Me.ClientLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ClientLabel.Name = "ClienteLabel"
        Me.ClientLabel.Size = New System.Drawing.Size(53, 16)
        Me.ClientLabel.TabIndex = 29
        Me.ClientLabel.Text = "Cliente"
        '
        'Phone1Label
        '
        Me.Phone1Label.AutoSize = True
        Me.Phone1Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phone1Label.Location = New System.Drawing.Point(8, 247)
        Me.Phone1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Phone1Label.Name = "Telefono1Label"
        Me.Phone1Label.Size = New System.Drawing.Size(63, 16)
        Me.Phone1Label.TabIndex = 31
        Me.Phone1Label.Text = "Teléfono"
        '
        'Phone2Label
        '
        Me.Phone2Label.AutoSize = True
        Me.Phone2Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phone2Label.Location = New System.Drawing.Point(9, 275)
        Me.Phone2Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Phone2Label.Name = "Telefono2Label"
        Me.Phone2Label.Size = New System.Drawing.Size(63, 16)
        Me.Phone2Label.TabIndex = 33
        Me.Phone2Label.Text = "Teléfono"
        '
        'HourLabel
        '
        Me.HourLabel.AutoSize = True
        Me.HourLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HourLabel.Location = New System.Drawing.Point(9, 102)
        Me.HourLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.HourLabel.Name = "Label5"
        Me.HourLabel.Size = New System.Drawing.Size(38, 16)
        Me.HourLabel.TabIndex = 64
        Me.HourLabel.Text = "Hora"
        '
        'CodeLabel
        '
        Me.CodeLabel.AutoSize = True
        Me.CodeLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.Location = New System.Drawing.Point(9, 16)
        Me.CodeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CodeLabel.Name = "CodigoLabel"
        Me.CodeLabel.Size = New System.Drawing.Size(53, 16)
        Me.CodeLabel.TabIndex = 23
        Me.CodeLabel.Text = "Código"
        '
        'GuestsLabel
        '
        Me.GuestsLabel.AutoSize = True
        Me.GuestsLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuestsLabel.Location = New System.Drawing.Point(8, 189)
        Me.GuestsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.GuestsLabel.Name = "ComensalesLabel"
        Me.GuestsLabel.Size = New System.Drawing.Size(85, 16)
        Me.GuestsLabel.TabIndex = 35
        Me.GuestsLabel.Text = "Comensales"
        '
        'SalonLabel
        '
        Me.SalonLabel.AutoSize = True
        Me.SalonLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonLabel.Location = New System.Drawing.Point(9, 218)
        Me.SalonLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SalonLabel.Name = "SalonLabel"
        Me.SalonLabel.Size = New System.Drawing.Size(45, 16)
        Me.SalonLabel.TabIndex = 37
        Me.SalonLabel.Text = "Salón"
        '
        'DayHourEditor
        '
        Me.DayHourEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationHeaderSource, "DiaYHora", True))
        Me.DayHourEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.DayHourEditor.Enabled = False
        Me.DayHourEditor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DayHourEditor.Location = New System.Drawing.Point(114, 39)
        Me.DayHourEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.DayHourEditor.Name = "DiaYHoraUltraDateTimeEditor"
        Me.DayHourEditor.Size = New System.Drawing.Size(109, 24)
        Me.DayHourEditor.TabIndex = 0
        '
        'ReservationHeaderSource
        '
        Me.ReservationHeaderSource.DataMember = "Reservas_Cabecera"
        Me.ReservationHeaderSource.DataSource = Me.DsReservas
        '
        'DsReservas
        '
        Me.DsReservas.DataSetName = "DsReservas"
        Me.DsReservas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DiaYHoraUltraDateTimeEditor2
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.DiaYHoraUltraDateTimeEditor2.Appearance = Appearance1
        Me.DiaYHoraUltraDateTimeEditor2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationHeaderSource, "DiaYHora", True))
        Me.DiaYHoraUltraDateTimeEditor2.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.DiaYHoraUltraDateTimeEditor2.Enabled = False
        Me.DiaYHoraUltraDateTimeEditor2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiaYHoraUltraDateTimeEditor2.FormatString = ""
        Me.DiaYHoraUltraDateTimeEditor2.Location = New System.Drawing.Point(54, 30)
        Me.DiaYHoraUltraDateTimeEditor2.Margin = New System.Windows.Forms.Padding(4)
        Me.DiaYHoraUltraDateTimeEditor2.MaskInput = "{LOC}hh:mm"
        Me.DiaYHoraUltraDateTimeEditor2.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DiaYHoraUltraDateTimeEditor2.Name = "DiaYHoraUltraDateTimeEditor2"
        Me.DiaYHoraUltraDateTimeEditor2.Size = New System.Drawing.Size(69, 34)
        Me.DiaYHoraUltraDateTimeEditor2.TabIndex = 0
        Me.DiaYHoraUltraDateTimeEditor2.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShiftBindingSource, "Descripcion", True))
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(191, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(204, 24)
        Me.Label2.TabIndex = 54
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShiftBindingSource
        '
        Me.ShiftBindingSource.DataMember = "Turnos"
        Me.ShiftBindingSource.DataSource = Me.DsReservas
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RoomBindingSource, "Descripcion", True))
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(211, 214)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 24)
        Me.Label3.TabIndex = 55
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RoomBindingSource
        '
        Me.RoomBindingSource.DataMember = "Salones"
        Me.RoomBindingSource.DataSource = Me.DsReservas
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReservationHeaderSource, "Codigo", True))
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(114, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 22)
        Me.Label4.TabIndex = 56
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EditTimePanel
        '
        Me.EditTimePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EditTimePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditTimePanel.Controls.Add(Me.MinuteMinusButton)
        Me.EditTimePanel.Controls.Add(Me.HourPlusButton)
        Me.EditTimePanel.Controls.Add(Me.MinutePlusButton)
        Me.EditTimePanel.Controls.Add(Me.DiaYHoraUltraDateTimeEditor2)
        Me.EditTimePanel.Controls.Add(Me.ZBotonHoraMenos)
        Me.EditTimePanel.Location = New System.Drawing.Point(241, 3)
        Me.EditTimePanel.Name = "PanelEditarHora"
        Me.EditTimePanel.Size = New System.Drawing.Size(184, 94)
        Me.EditTimePanel.TabIndex = 13
        Me.EditTimePanel.Visible = False
        '
        'MinuteMinusButton
        '
        Me.MinuteMinusButton.Appearance = Appearance2
        Me.MinuteMinusButton.BackColor = System.Drawing.Color.Transparent
        Me.MinuteMinusButton.ConHover = True
        Me.MinuteMinusButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MinuteMinusButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.MinuteMinusButton.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinuteMinusButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Menos
        Me.MinuteMinusButton.Image = Nothing
        Me.MinuteMinusButton.Location = New System.Drawing.Point(131, 47)
        Me.MinuteMinusButton.Margin = New System.Windows.Forms.Padding(4)
        Me.MinuteMinusButton.Name = "ZBotonMinutoMenos"
        Me.MinuteMinusButton.PressedAppearance = Appearance2
        Me.MinuteMinusButton.Size = New System.Drawing.Size(45, 37)
        Me.MinuteMinusButton.TabIndex = 63
        Me.MinuteMinusButton.Text = Nothing
        Me.MinuteMinusButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MinuteMinusButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HourPlusButton
        '
        Me.HourPlusButton.Appearance = Appearance3
        Me.HourPlusButton.BackColor = System.Drawing.Color.Transparent
        Me.HourPlusButton.ConHover = True
        Me.HourPlusButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HourPlusButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.HourPlusButton.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HourPlusButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Mas
        Me.HourPlusButton.Image = Nothing
        Me.HourPlusButton.Location = New System.Drawing.Point(4, 6)
        Me.HourPlusButton.Margin = New System.Windows.Forms.Padding(4)
        Me.HourPlusButton.Name = "ZBotonHoraMas"
        Me.HourPlusButton.PressedAppearance = Appearance3
        Me.HourPlusButton.Size = New System.Drawing.Size(45, 37)
        Me.HourPlusButton.TabIndex = 60
        Me.HourPlusButton.Text = Nothing
        Me.HourPlusButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HourPlusButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'MinutePlusButton
        '
        Me.MinutePlusButton.Appearance = Appearance4
        Me.MinutePlusButton.BackColor = System.Drawing.Color.Transparent
        Me.MinutePlusButton.ConHover = True
        Me.MinutePlusButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MinutePlusButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.MinutePlusButton.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinutePlusButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Mas
        Me.MinutePlusButton.Image = Nothing
        Me.MinutePlusButton.Location = New System.Drawing.Point(131, 6)
        Me.MinutePlusButton.Margin = New System.Windows.Forms.Padding(4)
        Me.MinutePlusButton.Name = "ZBotonMinutoMas"
        Me.MinutePlusButton.PressedAppearance = Appearance4
        Me.MinutePlusButton.Size = New System.Drawing.Size(45, 37)
        Me.MinutePlusButton.TabIndex = 62
        Me.MinutePlusButton.Text = Nothing
        Me.MinutePlusButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MinutePlusButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ZBotonHoraMenos
        '
        Me.ZBotonHoraMenos.Appearance = Appearance5
        Me.ZBotonHoraMenos.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonHoraMenos.ConHover = True
        Me.ZBotonHoraMenos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonHoraMenos.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.ZBotonHoraMenos.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonHoraMenos.Icono = CapaRecursos.BotonNaranja.IconoBoton.Menos
        Me.ZBotonHoraMenos.Image = Nothing
        Me.ZBotonHoraMenos.Location = New System.Drawing.Point(4, 47)
        Me.ZBotonHoraMenos.Margin = New System.Windows.Forms.Padding(4)
        Me.ZBotonHoraMenos.Name = "ZBotonHoraMenos"
        Me.ZBotonHoraMenos.PressedAppearance = Appearance5
        Me.ZBotonHoraMenos.Size = New System.Drawing.Size(45, 37)
        Me.ZBotonHoraMenos.TabIndex = 61
        Me.ZBotonHoraMenos.Text = Nothing
        Me.ZBotonHoraMenos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonHoraMenos.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReservationHeaderSource, "CodCliente", True))
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(114, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 22)
        Me.Label6.TabIndex = 71
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NotasTextBox
        '
        Me.NotasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReservationHeaderSource, "Notas", True))
        Me.NotasTextBox.Enabled = False
        Me.NotasTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.NotasTextBox.Location = New System.Drawing.Point(114, 300)
        Me.NotasTextBox.MaxLength = 256
        Me.NotasTextBox.Multiline = True
        Me.NotasTextBox.Name = "NotasTextBox"
        Me.NotasTextBox.Size = New System.Drawing.Size(880, 51)
        Me.NotasTextBox.TabIndex = 68
        Me.NotasTextBox.TabStop = False
        '
        'Telefono2TextBox
        '
        Me.Telefono2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReservationHeaderSource, "Telefono2", True))
        Me.Telefono2TextBox.Enabled = False
        Me.Telefono2TextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Telefono2TextBox.Location = New System.Drawing.Point(114, 272)
        Me.Telefono2TextBox.MaxLength = 15
        Me.Telefono2TextBox.Name = "Telefono2TextBox"
        Me.Telefono2TextBox.Size = New System.Drawing.Size(281, 22)
        Me.Telefono2TextBox.TabIndex = 67
        '
        'Telefono1TextBox
        '
        Me.Telefono1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReservationHeaderSource, "Telefono1", True))
        Me.Telefono1TextBox.Enabled = False
        Me.Telefono1TextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Telefono1TextBox.Location = New System.Drawing.Point(114, 244)
        Me.Telefono1TextBox.MaxLength = 15
        Me.Telefono1TextBox.Name = "Telefono1TextBox"
        Me.Telefono1TextBox.Size = New System.Drawing.Size(281, 22)
        Me.Telefono1TextBox.TabIndex = 66
        '
        'ClienteTextBox
        '
        Me.ClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReservationHeaderSource, "Cliente", True))
        Me.ClienteTextBox.Enabled = False
        Me.ClienteTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ClienteTextBox.Location = New System.Drawing.Point(114, 156)
        Me.ClienteTextBox.MaxLength = 50
        Me.ClienteTextBox.Name = "ClienteTextBox"
        Me.ClienteTextBox.Size = New System.Drawing.Size(281, 22)
        Me.ClienteTextBox.TabIndex = 3
        '
        'DateTimeEditor
        '
        Me.DateTimeEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationHeaderSource, "DiaYHora", True))
        Me.DateTimeEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.DateTimeEditor.Enabled = False
        Me.DateTimeEditor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DateTimeEditor.Location = New System.Drawing.Point(114, 98)
        Me.DateTimeEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimeEditor.MaskInput = "{time}"
        Me.DateTimeEditor.Name = "DiaYHoraUltraDateTimeEditor1"
        Me.DateTimeEditor.Size = New System.Drawing.Size(57, 24)
        Me.DateTimeEditor.TabIndex = 2
        '
        'MultiTableGroup
        '
        Me.MultiTableGroup.Controls.Add(Me.ShowRoomJoinTablesButton)
        Me.MultiTableGroup.Controls.Add(Me.DeleteTableButton)
        Me.MultiTableGroup.Controls.Add(Me.PreviousTablePageButton)
        Me.MultiTableGroup.Controls.Add(Me.NextTableButton)
        Me.MultiTableGroup.Controls.Add(Me.TableLabel)
        Me.MultiTableGroup.Controls.Add(Me.TablesGrid)
        Me.MultiTableGroup.Controls.Add(Me.AddTableButton)
        Me.MultiTableGroup.Controls.Add(Me.NextTablePageButton)
        Me.MultiTableGroup.Controls.Add(Me.TableEditor)
        Me.MultiTableGroup.Controls.Add(Me.PreviousTableButton)
        Me.MultiTableGroup.Location = New System.Drawing.Point(4, 2)
        Me.MultiTableGroup.Name = "GroupBoxVariasMesas"
        Me.MultiTableGroup.Size = New System.Drawing.Size(294, 229)
        Me.MultiTableGroup.TabIndex = 1
        Me.MultiTableGroup.TabStop = False
        '
        'ShowRoomJoinTablesButton
        '
        Me.ShowRoomJoinTablesButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowRoomJoinTablesButton.CausesValidation = False
        Me.ShowRoomJoinTablesButton.Enabled = False
        Me.ShowRoomJoinTablesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowRoomJoinTablesButton.Location = New System.Drawing.Point(205, 15)
        Me.ShowRoomJoinTablesButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ShowRoomJoinTablesButton.Name = "TellaNoBotonMostrarSalonJuntarMesas"
        Me.ShowRoomJoinTablesButton.Size = New System.Drawing.Size(54, 25)
        Me.ShowRoomJoinTablesButton.TabIndex = 70
        Me.ShowRoomJoinTablesButton.TabStop = False
        Me.ShowRoomJoinTablesButton.Text = "Salón"
        Me.ShowRoomJoinTablesButton.UseVisualStyleBackColor = False
        '
        'DeleteTableButton
        '
        Me.DeleteTableButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteTableButton.CausesValidation = False
        Me.DeleteTableButton.Enabled = False
        Me.DeleteTableButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteTableButton.Location = New System.Drawing.Point(205, 144)
        Me.DeleteTableButton.Margin = New System.Windows.Forms.Padding(4)
        Me.DeleteTableButton.Name = "ZBotonBorrarMesa"
        Me.DeleteTableButton.Size = New System.Drawing.Size(54, 26)
        Me.DeleteTableButton.TabIndex = 52
        Me.DeleteTableButton.TabStop = False
        Me.DeleteTableButton.Text = "Borrar"
        Me.DeleteTableButton.UseVisualStyleBackColor = False
        '
        'PreviousTablePageButton
        '
        Me.PreviousTablePageButton.Appearance = Appearance6
        Me.PreviousTablePageButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousTablePageButton.ConHover = True
        Me.PreviousTablePageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousTablePageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.PreviousTablePageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousTablePageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.PreviousTablePageButton.Image = Nothing
        Me.PreviousTablePageButton.Location = New System.Drawing.Point(120, 15)
        Me.PreviousTablePageButton.Name = "ZBotonMesaPagAnterior"
        Me.PreviousTablePageButton.PressedAppearance = Appearance6
        Me.PreviousTablePageButton.Size = New System.Drawing.Size(45, 39)
        Me.PreviousTablePageButton.TabIndex = 66
        Me.PreviousTablePageButton.Text = Nothing
        Me.PreviousTablePageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousTablePageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'NextTableButton
        '
        Me.NextTableButton.Appearance = Appearance7
        Me.NextTableButton.BackColor = System.Drawing.Color.Transparent
        Me.NextTableButton.ConHover = True
        Me.NextTableButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextTableButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.NextTableButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextTableButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Menos
        Me.NextTableButton.Image = Nothing
        Me.NextTableButton.Location = New System.Drawing.Point(120, 138)
        Me.NextTableButton.Name = "ZBotonMesaSiguiente"
        Me.NextTableButton.PressedAppearance = Appearance7
        Me.NextTableButton.Size = New System.Drawing.Size(45, 39)
        Me.NextTableButton.TabIndex = 69
        Me.NextTableButton.Text = Nothing
        Me.NextTableButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextTableButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TablesGrid
        '
        Me.TablesGrid.ArribaAbajo = False
        Me.TablesGrid.AsignarLayoutEdicion = False
        Me.TablesGrid.AsignarLayoutLectura = False
        Me.TablesGrid.BloquearEdicion = False
        Me.TablesGrid.DataSource = Me.TableBindingSource
        Me.TablesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 49
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 82
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        UltraGridBand1.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.TablesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TablesGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.TablesGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.ExtendRowSelector
        Me.TablesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.TablesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.TablesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.TablesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.TablesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.TablesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.TablesGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        Me.TablesGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TablesGrid.Location = New System.Drawing.Point(10, 15)
        Me.TablesGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.TablesGrid.Name = "Reservas_MesasUltraGrid"
        Me.TablesGrid.Size = New System.Drawing.Size(103, 207)
        Me.TablesGrid.TabIndex = 39
        Me.TablesGrid.TabStop = False
        '
        'TableBindingSource
        '
        Me.TableBindingSource.DataMember = "Reservas_Mesas"
        Me.TableBindingSource.DataSource = Me.DsReservas
        '
        'AddTableButton
        '
        Me.AddTableButton.BackColor = System.Drawing.Color.Transparent
        Me.AddTableButton.CausesValidation = False
        Me.AddTableButton.Enabled = False
        Me.AddTableButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddTableButton.Location = New System.Drawing.Point(205, 94)
        Me.AddTableButton.Margin = New System.Windows.Forms.Padding(4)
        Me.AddTableButton.Name = "ZBotonAnyadirMesa"
        Me.AddTableButton.Size = New System.Drawing.Size(54, 25)
        Me.AddTableButton.TabIndex = 51
        Me.AddTableButton.TabStop = False
        Me.AddTableButton.Text = "Añadir"
        Me.AddTableButton.UseVisualStyleBackColor = False
        '
        'NextTablePageButton
        '
        Me.NextTablePageButton.Appearance = Appearance8
        Me.NextTablePageButton.BackColor = System.Drawing.Color.Transparent
        Me.NextTablePageButton.ConHover = True
        Me.NextTablePageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextTablePageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.NextTablePageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextTablePageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.NextTablePageButton.Image = Nothing
        Me.NextTablePageButton.Location = New System.Drawing.Point(120, 183)
        Me.NextTablePageButton.Name = "ZBotonMesaPagSiguiente"
        Me.NextTablePageButton.PressedAppearance = Appearance8
        Me.NextTablePageButton.Size = New System.Drawing.Size(45, 39)
        Me.NextTablePageButton.TabIndex = 68
        Me.NextTablePageButton.Text = Nothing
        Me.NextTablePageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextTablePageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'TableEditor
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 10.0!
        Me.TableEditor.Appearance = Appearance9
        Me.TableEditor.Enabled = False
        Me.TableEditor.Location = New System.Drawing.Point(242, 57)
        Me.TableEditor.MaskInput = "nnn"
        Me.TableEditor.Name = "MesaUltraMaskedEdit"
        Me.TableEditor.Size = New System.Drawing.Size(41, 24)
        Me.TableEditor.TabIndex = 0
        Me.TableEditor.Value = Nothing
        '
        'PreviousTableButton
        '
        Me.PreviousTableButton.Appearance = Appearance10
        Me.PreviousTableButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousTableButton.ConHover = True
        Me.PreviousTableButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousTableButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.PreviousTableButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousTableButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Mas
        Me.PreviousTableButton.Image = Nothing
        Me.PreviousTableButton.Location = New System.Drawing.Point(120, 62)
        Me.PreviousTableButton.Name = "ZBotonMesaAnterior"
        Me.PreviousTableButton.PressedAppearance = Appearance10
        Me.PreviousTableButton.Size = New System.Drawing.Size(45, 39)
        Me.PreviousTableButton.TabIndex = 67
        Me.PreviousTableButton.Text = Nothing
        Me.PreviousTableButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousTableButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SingleTableGroup
        '
        Me.SingleTableGroup.Controls.Add(Me.ShowRoomSingleTableButton)
        Me.SingleTableGroup.Controls.Add(Me.SingleTableLabel)
        Me.SingleTableGroup.Controls.Add(Me.SingleTableEditor)
        Me.SingleTableGroup.Location = New System.Drawing.Point(0, 185)
        Me.SingleTableGroup.Name = "GroupBoxUnaMesa"
        Me.SingleTableGroup.Size = New System.Drawing.Size(294, 229)
        Me.SingleTableGroup.TabIndex = 71
        Me.SingleTableGroup.TabStop = False
        Me.SingleTableGroup.Visible = False
        '
        'ShowRoomSingleTableButton
        '
        Me.ShowRoomSingleTableButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowRoomSingleTableButton.CausesValidation = False
        Me.ShowRoomSingleTableButton.Enabled = False
        Me.ShowRoomSingleTableButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowRoomSingleTableButton.Location = New System.Drawing.Point(172, 32)
        Me.ShowRoomSingleTableButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ShowRoomSingleTableButton.Name = "TellaNoBotonMostrarSalonUnaMesa"
        Me.ShowRoomSingleTableButton.Size = New System.Drawing.Size(54, 25)
        Me.ShowRoomSingleTableButton.TabIndex = 71
        Me.ShowRoomSingleTableButton.TabStop = False
        Me.ShowRoomSingleTableButton.Text = "Salón"
        Me.ShowRoomSingleTableButton.UseVisualStyleBackColor = False
        '
        'SingleTableLabel
        '
        Me.SingleTableLabel.AutoSize = True
        Me.SingleTableLabel.Location = New System.Drawing.Point(14, 34)
        Me.SingleTableLabel.Name = "MesaLabel2"
        Me.SingleTableLabel.Size = New System.Drawing.Size(49, 19)
        Me.SingleTableLabel.TabIndex = 48
        Me.SingleTableLabel.Text = "Mesa"
        '
        'SingleTableEditor
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 10.0!
        Me.SingleTableEditor.Appearance = Appearance11
        Me.SingleTableEditor.Enabled = False
        Me.SingleTableEditor.Location = New System.Drawing.Point(108, 32)
        Me.SingleTableEditor.MaskInput = "nnn"
        Me.SingleTableEditor.Name = "MesaUnica"
        Me.SingleTableEditor.Size = New System.Drawing.Size(41, 24)
        Me.SingleTableEditor.TabIndex = 0
        Me.SingleTableEditor.Value = Nothing
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanel.Controls.Add(Me.NextProductButton)
        Me.MainPanel.Controls.Add(Me.PreviousProductPageButton)
        Me.MainPanel.Controls.Add(Me.NextProductPageButton)
        Me.MainPanel.Controls.Add(Me.Label6)
        Me.MainPanel.Controls.Add(Me.EditTimePanel)
        Me.MainPanel.Controls.Add(Me.PreviousProductButton)
        Me.MainPanel.Controls.Add(Me.Label4)
        Me.MainPanel.Controls.Add(Me.ChooseClientButton)
        Me.MainPanel.Controls.Add(Me.SelectRoomButton)
        Me.MainPanel.Controls.Add(Me.ReserveItemsButton)
        Me.MainPanel.Controls.Add(Me.ProductsGrid)
        Me.MainPanel.Controls.Add(Me.ClientCodeLabel)
        Me.MainPanel.Controls.Add(Me.ShiftLabel)
        Me.MainPanel.Controls.Add(Me.NotasTextBox)
        Me.MainPanel.Controls.Add(Me.ShiftButton)
        Me.MainPanel.Controls.Add(Me.Telefono2TextBox)
        Me.MainPanel.Controls.Add(Me.ShiftEditor)
        Me.MainPanel.Controls.Add(Me.Telefono1TextBox)
        Me.MainPanel.Controls.Add(Me.DateTimeLabel)
        Me.MainPanel.Controls.Add(Me.ClienteTextBox)
        Me.MainPanel.Controls.Add(Me.DayHourEditor)
        Me.MainPanel.Controls.Add(Me.NotesLabel)
        Me.MainPanel.Controls.Add(Me.ClientLabel)
        Me.MainPanel.Controls.Add(Me.EditTimeButton)
        Me.MainPanel.Controls.Add(Me.Phone1Label)
        Me.MainPanel.Controls.Add(Me.DateTimeEditor)
        Me.MainPanel.Controls.Add(Me.Phone2Label)
        Me.MainPanel.Controls.Add(Me.HourLabel)
        Me.MainPanel.Controls.Add(Me.Label2)
        Me.MainPanel.Controls.Add(Me.CodeLabel)
        Me.MainPanel.Controls.Add(Me.Label3)
        Me.MainPanel.Controls.Add(Me.SalonUltraMaskedEdit)
        Me.MainPanel.Controls.Add(Me.GuestsLabel)
        Me.MainPanel.Controls.Add(Me.SalonLabel)
        Me.MainPanel.Controls.Add(Me.GuestsEditor)
        Me.MainPanel.Controls.Add(Me.SelectDateButton)
        Me.MainPanel.Location = New System.Drawing.Point(3, 3)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(1001, 363)
        Me.MainPanel.TabIndex = 0
        '
        'NextProductButton
        '
        Me.NextProductButton.Appearance = Appearance12
        Me.NextProductButton.BackColor = System.Drawing.Color.Transparent
        Me.NextProductButton.ConHover = True
        Me.NextProductButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextProductButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.NextProductButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextProductButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Menos
        Me.NextProductButton.Image = Nothing
        Me.NextProductButton.Location = New System.Drawing.Point(949, 160)
        Me.NextProductButton.Name = "ZBotonProductoSiguiente"
        Me.NextProductButton.PressedAppearance = Appearance12
        Me.NextProductButton.Size = New System.Drawing.Size(45, 43)
        Me.NextProductButton.TabIndex = 73
        Me.NextProductButton.Text = Nothing
        Me.NextProductButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextProductButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PreviousProductPageButton
        '
        Me.PreviousProductPageButton.Appearance = Appearance13
        Me.PreviousProductPageButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousProductPageButton.ConHover = True
        Me.PreviousProductPageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousProductPageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.PreviousProductPageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousProductPageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.PreviousProductPageButton.Image = Nothing
        Me.PreviousProductPageButton.Location = New System.Drawing.Point(949, 11)
        Me.PreviousProductPageButton.Name = "ZBotonProductoPagAnterior"
        Me.PreviousProductPageButton.PressedAppearance = Appearance13
        Me.PreviousProductPageButton.Size = New System.Drawing.Size(45, 43)
        Me.PreviousProductPageButton.TabIndex = 70
        Me.PreviousProductPageButton.Text = Nothing
        Me.PreviousProductPageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousProductPageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'NextProductPageButton
        '
        Me.NextProductPageButton.Appearance = Appearance14
        Me.NextProductPageButton.BackColor = System.Drawing.Color.Transparent
        Me.NextProductPageButton.ConHover = True
        Me.NextProductPageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextProductPageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.NextProductPageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextProductPageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.NextProductPageButton.Image = Nothing
        Me.NextProductPageButton.Location = New System.Drawing.Point(949, 209)
        Me.NextProductPageButton.Name = "ZBotonProductoPagSiguiente"
        Me.NextProductPageButton.PressedAppearance = Appearance14
        Me.NextProductPageButton.Size = New System.Drawing.Size(45, 43)
        Me.NextProductPageButton.TabIndex = 72
        Me.NextProductPageButton.Text = Nothing
        Me.NextProductPageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextProductPageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'PreviousProductButton
        '
        Me.PreviousProductButton.Appearance = Appearance15
        Me.PreviousProductButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousProductButton.ConHover = True
        Me.PreviousProductButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousProductButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.PreviousProductButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousProductButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Mas
        Me.PreviousProductButton.Image = Nothing
        Me.PreviousProductButton.Location = New System.Drawing.Point(949, 60)
        Me.PreviousProductButton.Name = "ZBotonProductoAnterior"
        Me.PreviousProductButton.PressedAppearance = Appearance15
        Me.PreviousProductButton.Size = New System.Drawing.Size(45, 43)
        Me.PreviousProductButton.TabIndex = 71
        Me.PreviousProductButton.Text = Nothing
        Me.PreviousProductButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousProductButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ChooseClientButton
        '
        Me.ChooseClientButton.BackColor = System.Drawing.Color.Transparent
        Me.ChooseClientButton.CausesValidation = False
        Me.ChooseClientButton.Enabled = False
        Me.ChooseClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChooseClientButton.Location = New System.Drawing.Point(211, 127)
        Me.ChooseClientButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ChooseClientButton.Name = "TellaNoBotonEscogerCliente"
        Me.ChooseClientButton.Size = New System.Drawing.Size(41, 22)
        Me.ChooseClientButton.TabIndex = 70
        Me.ChooseClientButton.TabStop = False
        Me.ChooseClientButton.Text = ". . ."
        Me.ChooseClientButton.UseVisualStyleBackColor = False
        '
        'SelectRoomButton
        '
        Me.SelectRoomButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectRoomButton.CausesValidation = False
        Me.SelectRoomButton.Enabled = False
        Me.SelectRoomButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectRoomButton.Location = New System.Drawing.Point(163, 214)
        Me.SelectRoomButton.Margin = New System.Windows.Forms.Padding(4)
        Me.SelectRoomButton.Name = "ZBotonSeleccionSalon"
        Me.SelectRoomButton.Size = New System.Drawing.Size(41, 24)
        Me.SelectRoomButton.TabIndex = 12
        Me.SelectRoomButton.TabStop = False
        Me.SelectRoomButton.Text = ". . ."
        Me.SelectRoomButton.UseVisualStyleBackColor = False
        '
        'ReserveItemsButton
        '
        Me.ReserveItemsButton.Appearance = Appearance16
        Me.ReserveItemsButton.BackColor = System.Drawing.Color.Transparent
        Me.ReserveItemsButton.ConHover = True
        Me.ReserveItemsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReserveItemsButton.Enabled = False
        Me.ReserveItemsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.ReserveItemsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReserveItemsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ReserveItemsButton.Image = Nothing
        Me.ReserveItemsButton.Location = New System.Drawing.Point(758, 262)
        Me.ReserveItemsButton.Name = "ZBotonReservarArticulos"
        Me.ReserveItemsButton.PressedAppearance = Appearance16
        Me.ReserveItemsButton.Size = New System.Drawing.Size(173, 32)
        Me.ReserveItemsButton.TabIndex = 65
        Me.ReserveItemsButton.Text = "Reservar Artículos"
        Me.ReserveItemsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReserveItemsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ProductsGrid
        '
        Me.ProductsGrid.ArribaAbajo = False
        Me.ProductsGrid.AsignarLayoutEdicion = False
        Me.ProductsGrid.AsignarLayoutLectura = False
        Me.ProductsGrid.BloquearEdicion = False
        Me.ProductsGrid.DataSource = Me.ProductBindingSource
        Me.ProductsGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn3.Header.VisiblePosition = 0
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 130
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 86
        UltraGridColumn5.Header.Caption = "Código"
        UltraGridColumn5.Header.VisiblePosition = 2
        UltraGridColumn5.Width = 114
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn6.Width = 89
        UltraGridColumn7.Header.Caption = "Descripción"
        UltraGridColumn7.Header.VisiblePosition = 3
        UltraGridColumn7.Width = 299
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.ProductsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ProductsGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.ProductsGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.ExtendRowSelector
        Me.ProductsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.ProductsGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.ProductsGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ProductsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ProductsGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.ProductsGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ProductsGrid.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Me.ProductsGrid.DisplayLayout.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        Me.ProductsGrid.DisplayLayout.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        Me.ProductsGrid.DisplayLayout.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Me.ProductsGrid.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.ProductsGrid.DisplayLayout.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Me.ProductsGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ProductsGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ProductsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.ProductsGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ProductsGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ProductsGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.ProductsGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        Me.ProductsGrid.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductsGrid.Location = New System.Drawing.Point(419, 11)
        Me.ProductsGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.ProductsGrid.Name = "Reservas_ProductosUltraGrid"
        Me.ProductsGrid.Size = New System.Drawing.Size(523, 244)
        Me.ProductsGrid.TabIndex = 39
        Me.ProductsGrid.TabStop = False
        '
        'ProductBindingSource
        '
        Me.ProductBindingSource.DataMember = "Reservas_Productos"
        Me.ProductBindingSource.DataSource = Me.DsReservas
        '
        'ShiftButton
        '
        Me.ShiftButton.BackColor = System.Drawing.Color.Transparent
        Me.ShiftButton.CausesValidation = False
        Me.ShiftButton.Enabled = False
        Me.ShiftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftButton.Location = New System.Drawing.Point(143, 68)
        Me.ShiftButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ShiftButton.Name = "ZBotonTurno"
        Me.ShiftButton.Size = New System.Drawing.Size(41, 24)
        Me.ShiftButton.TabIndex = 10
        Me.ShiftButton.TabStop = False
        Me.ShiftButton.Text = ". . ."
        Me.ShiftButton.UseVisualStyleBackColor = False
        '
        'ShiftEditor
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 10.0!
        Me.ShiftEditor.Appearance = Appearance17
        Me.ShiftEditor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShiftBindingSource, "Codigo", True))
        Me.ShiftEditor.Enabled = False
        Me.ShiftEditor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ShiftEditor.Location = New System.Drawing.Point(114, 68)
        Me.ShiftEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.ShiftEditor.MaskInput = "n"
        Me.ShiftEditor.Name = "TurnoUltraMaskedEdit"
        Me.ShiftEditor.Size = New System.Drawing.Size(24, 24)
        Me.ShiftEditor.TabIndex = 1
        Me.ShiftEditor.Value = Nothing
        '
        'EditTimeButton
        '
        Me.EditTimeButton.BackColor = System.Drawing.Color.Transparent
        Me.EditTimeButton.CausesValidation = False
        Me.EditTimeButton.Enabled = False
        Me.EditTimeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditTimeButton.Location = New System.Drawing.Point(179, 98)
        Me.EditTimeButton.Margin = New System.Windows.Forms.Padding(4)
        Me.EditTimeButton.Name = "ZBotonEditarHora"
        Me.EditTimeButton.Size = New System.Drawing.Size(41, 24)
        Me.EditTimeButton.TabIndex = 11
        Me.EditTimeButton.TabStop = False
        Me.EditTimeButton.Text = ". . ."
        Me.EditTimeButton.UseVisualStyleBackColor = False
        '
        'SalonUltraMaskedEdit
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 10.0!
        Me.SalonUltraMaskedEdit.Appearance = Appearance18
        Me.SalonUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RoomBindingSource, "Codigo", True))
        Me.SalonUltraMaskedEdit.Enabled = False
        Me.SalonUltraMaskedEdit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SalonUltraMaskedEdit.Location = New System.Drawing.Point(114, 214)
        Me.SalonUltraMaskedEdit.Margin = New System.Windows.Forms.Padding(4)
        Me.SalonUltraMaskedEdit.MaskInput = "nnn"
        Me.SalonUltraMaskedEdit.Name = "SalonUltraMaskedEdit"
        Me.SalonUltraMaskedEdit.Size = New System.Drawing.Size(41, 24)
        Me.SalonUltraMaskedEdit.TabIndex = 5
        Me.SalonUltraMaskedEdit.Value = Nothing
        '
        'GuestsEditor
        '
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 10.0!
        Me.GuestsEditor.Appearance = Appearance19
        Me.GuestsEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationHeaderSource, "Comensales", True))
        Me.GuestsEditor.Enabled = False
        Me.GuestsEditor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GuestsEditor.Location = New System.Drawing.Point(114, 185)
        Me.GuestsEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.GuestsEditor.MaskInput = "nnn"
        Me.GuestsEditor.Name = "ComensalesUltraMaskedEdit"
        Me.GuestsEditor.Size = New System.Drawing.Size(41, 24)
        Me.GuestsEditor.TabIndex = 4
        Me.GuestsEditor.Value = Nothing
        '
        'SelectDateButton
        '
        Me.SelectDateButton.Appearance = Appearance20
        Me.SelectDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectDateButton.ConHover = True
        Me.SelectDateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectDateButton.Enabled = False
        Me.SelectDateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.SelectDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectDateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SelectDateButton.Image = Nothing
        Me.SelectDateButton.Location = New System.Drawing.Point(244, 41)
        Me.SelectDateButton.Margin = New System.Windows.Forms.Padding(4)
        Me.SelectDateButton.Name = "ZBotonSeleccionarFecha"
        Me.SelectDateButton.PressedAppearance = Appearance20
        Me.SelectDateButton.Size = New System.Drawing.Size(41, 22)
        Me.SelectDateButton.TabIndex = 9
        Me.SelectDateButton.Text = ". . ."
        Me.SelectDateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectDateButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'LowerPanel
        '
        Me.LowerPanel.BackColor = System.Drawing.Color.White
        Me.LowerPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LowerPanel.Controls.Add(Me.SingleTableGroup)
        Me.LowerPanel.Controls.Add(Me.MultiTableGroup)
        Me.LowerPanel.Location = New System.Drawing.Point(3, 369)
        Me.LowerPanel.Name = "Panel2"
        Me.LowerPanel.Size = New System.Drawing.Size(309, 241)
        Me.LowerPanel.TabIndex = 1
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance21
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(16, 14)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ExitButton.Name = "ZBotonSalir"
        Me.ExitButton.PressedAppearance = Appearance21
        Me.ExitButton.Size = New System.Drawing.Size(133, 40)
        Me.ExitButton.TabIndex = 3
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'SaveButton
        '
        Me.SaveButton.Appearance = Appearance22
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.ConHover = True
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveButton.Enabled = False
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SaveButton.Image = Nothing
        Me.SaveButton.Location = New System.Drawing.Point(576, 14)
        Me.SaveButton.Name = "ZBotonGuardar"
        Me.SaveButton.PressedAppearance = Appearance22
        Me.SaveButton.Size = New System.Drawing.Size(133, 40)
        Me.SaveButton.TabIndex = 74
        Me.SaveButton.Text = "Guardar"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ConsultButton
        '
        Me.ConsultButton.Appearance = Appearance23
        Me.ConsultButton.BackColor = System.Drawing.Color.Transparent
        Me.ConsultButton.ConHover = True
        Me.ConsultButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ConsultButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConsultButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ConsultButton.Image = Nothing
        Me.ConsultButton.Location = New System.Drawing.Point(156, 14)
        Me.ConsultButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ConsultButton.Name = "ZBotonConsultar"
        Me.ConsultButton.PressedAppearance = Appearance23
        Me.ConsultButton.Size = New System.Drawing.Size(133, 40)
        Me.ConsultButton.TabIndex = 48
        Me.ConsultButton.Text = "Consultar"
        Me.ConsultButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConsultButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ShowRoomPlanButton
        '
        Me.ShowRoomPlanButton.Appearance = Appearance24
        Me.ShowRoomPlanButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowRoomPlanButton.ConHover = True
        Me.ShowRoomPlanButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ShowRoomPlanButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowRoomPlanButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ShowRoomPlanButton.Image = Nothing
        Me.ShowRoomPlanButton.Location = New System.Drawing.Point(856, 14)
        Me.ShowRoomPlanButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ShowRoomPlanButton.Name = "ZBotonMostrarPlanningSalon"
        Me.ShowRoomPlanButton.PressedAppearance = Appearance24
        Me.ShowRoomPlanButton.Size = New System.Drawing.Size(133, 40)
        Me.ShowRoomPlanButton.TabIndex = 53
        Me.ShowRoomPlanButton.Text = "Planning Salón"
        Me.ShowRoomPlanButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowRoomPlanButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'NewReservationButton
        '
        Me.NewReservationButton.Appearance = Appearance25
        Me.NewReservationButton.BackColor = System.Drawing.Color.Transparent
        Me.NewReservationButton.ConHover = True
        Me.NewReservationButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NewReservationButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewReservationButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NewReservationButton.Image = Nothing
        Me.NewReservationButton.Location = New System.Drawing.Point(296, 14)
        Me.NewReservationButton.Name = "ZBotonNuevaReserva"
        Me.NewReservationButton.PressedAppearance = Appearance25
        Me.NewReservationButton.Size = New System.Drawing.Size(133, 40)
        Me.NewReservationButton.TabIndex = 50
        Me.NewReservationButton.Text = "Nueva" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reserva"
        Me.NewReservationButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NewReservationButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ReceiptButton
        '
        Me.ReceiptButton.Appearance = Appearance26
        Me.ReceiptButton.BackColor = System.Drawing.Color.Transparent
        Me.ReceiptButton.ConHover = True
        Me.ReceiptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReceiptButton.Enabled = False
        Me.ReceiptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ReceiptButton.Image = Nothing
        Me.ReceiptButton.Location = New System.Drawing.Point(716, 14)
        Me.ReceiptButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ReceiptButton.Name = "TellaNoBotonJustificante"
        Me.ReceiptButton.PressedAppearance = Appearance26
        Me.ReceiptButton.Size = New System.Drawing.Size(133, 40)
        Me.ReceiptButton.TabIndex = 75
        Me.ReceiptButton.Text = "Impr. Justificante"
        Me.ReceiptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReceiptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance27
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Enabled = False
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(436, 14)
        Me.CancelButton.Name = "ZBotonCancel"
        Me.CancelButton.PressedAppearance = Appearance27
        Me.CancelButton.Size = New System.Drawing.Size(133, 40)
        Me.CancelButton.TabIndex = 51
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'TouchKeyboard
        '
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(315, 369)
        Me.TouchKeyboard.Name = "ZTecladoTactil1"
        Me.TouchKeyboard.Size = New System.Drawing.Size(689, 241)
        Me.TouchKeyboard.TabIndex = 52
        Me.TouchKeyboard.TabStop = False
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Nothing
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = True
        Me.TouchKeyboard.zTitulo = "Descripción Teclado"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'ReservationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 684)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(1500, 800)
        Me.MinimumSize = New System.Drawing.Size(1020, 728)
        Me.Name = "FormTPVReservas"
        Me.ShowInTaskbar = False
        Me.Text = "RESERVAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.DayHourEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationHeaderSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReservas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiaYHoraUltraDateTimeEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EditTimePanel.ResumeLayout(False)
        Me.EditTimePanel.PerformLayout()
        CType(Me.DateTimeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MultiTableGroup.ResumeLayout(False)
        Me.MultiTableGroup.PerformLayout()
        CType(Me.TablesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SingleTableGroup.ResumeLayout(False)
        Me.SingleTableGroup.PerformLayout()
        CType(Me.SingleTableEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.ProductsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalonUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuestsEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LowerPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DsReservas As CapaDatos.DsReservas
    Friend WithEvents ReservationHeaderSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShiftEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DayHourEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents GuestsEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SalonUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DiaYHoraUltraDateTimeEditor2 As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TablesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ProductsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SelectRoomButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ShiftButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TableEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AddTableButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ShiftBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RoomBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SelectDateButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ZBotonHoraMenos As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HourPlusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MinuteMinusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MinutePlusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReserveItemsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EditTimeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DateTimeEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents MultiTableGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NextTableButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextTablePageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousTableButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousTablePageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousProductPageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextProductButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextProductPageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousProductButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EditTimePanel As System.Windows.Forms.Panel
    Friend WithEvents ClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telefono2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telefono1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConsultButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NewReservationButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents DeleteTableButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SaveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ShowRoomPlanButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReceiptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ChooseClientButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents LowerPanel As System.Windows.Forms.Panel
    Friend WithEvents ShowRoomJoinTablesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TableLabel As System.Windows.Forms.Label
    Friend WithEvents ClientCodeLabel As System.Windows.Forms.Label
    Friend WithEvents ShiftLabel As System.Windows.Forms.Label
    Friend WithEvents DateTimeLabel As System.Windows.Forms.Label
    Friend WithEvents NotesLabel As System.Windows.Forms.Label
    Friend WithEvents ClientLabel As System.Windows.Forms.Label
    Friend WithEvents Phone1Label As System.Windows.Forms.Label
    Friend WithEvents Phone2Label As System.Windows.Forms.Label
    Friend WithEvents HourLabel As System.Windows.Forms.Label
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents GuestsLabel As System.Windows.Forms.Label
    Friend WithEvents SalonLabel As System.Windows.Forms.Label
    Friend WithEvents SingleTableGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ShowRoomSingleTableButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SingleTableLabel As System.Windows.Forms.Label
    Friend WithEvents SingleTableEditor As CapaUtil.TellaNoEditorNumerico

End Class
