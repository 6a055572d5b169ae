<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TableReservationForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TablesPanel = New System.Windows.Forms.Panel()
        Me.DiscountButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Descuento = New CapaUtil.TellaNoLabelFormat()
        Me.ReservationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReservationsData = New CapaDatos.DsReservasHosteleria()
        Me.ClearTable8Button = New CapaUtil.TellaNoBotonClick()
        Me.ClearTable10Button = New CapaUtil.TellaNoBotonClick()
        Me.ClearTable5Button = New CapaUtil.TellaNoBotonClick()
        Me.ClearTable6Button = New CapaUtil.TellaNoBotonClick()
        Me.ClearTable2Button = New CapaUtil.TellaNoBotonClick()
        Me.ClearTable4Button = New CapaUtil.TellaNoBotonClick()
        Me.LblDisponibles = New System.Windows.Forms.Label()
        Me.Notas = New System.Windows.Forms.Label()
        Me.NombreCliente = New CapaUtil.TellaNoLabelFormat()
        Me.ClientCodeLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ScrollUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TituloLista = New System.Windows.Forms.Label()
        Me.Table10Button = New CapaUtil.TellaNoBotonClick()
        Me.Tables10Label = New CapaUtil.TellaNoLabelFormat()
        Me.Tables10TextLabel = New System.Windows.Forms.Label()
        Me.Table8Button = New CapaUtil.TellaNoBotonClick()
        Me.Tables8Label = New CapaUtil.TellaNoLabelFormat()
        Me.Tables8TextLabel = New System.Windows.Forms.Label()
        Me.Table6Button = New CapaUtil.TellaNoBotonClick()
        Me.Tables6Label = New CapaUtil.TellaNoLabelFormat()
        Me.Tables6TextLabel = New System.Windows.Forms.Label()
        Me.Table5Button = New CapaUtil.TellaNoBotonClick()
        Me.Tables5Label = New CapaUtil.TellaNoLabelFormat()
        Me.Tables5TextLabel = New System.Windows.Forms.Label()
        Me.Table4Button = New CapaUtil.TellaNoBotonClick()
        Me.Tables4Label = New CapaUtil.TellaNoLabelFormat()
        Me.Tables4TextLabel = New System.Windows.Forms.Label()
        Me.Table2Button = New CapaUtil.TellaNoBotonClick()
        Me.Tables2Label = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NotesButton = New CapaUtil.TellaNoBotonClick()
        Me.BtnComensales = New CapaUtil.TellaNoBotonClick()
        Me.Comensales = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MealTypeGroup = New System.Windows.Forms.GroupBox()
        Me.MealTypeOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ReservationTimeButton = New CapaUtil.TellaNoBotonClick()
        Me.ReservationTimeLabel = New CapaUtil.TellaNoLabelFormat()
        Me.FechaHora_Reserva = New CapaUtil.TellaNoLabelFormat()
        Me.ClientLabel = New System.Windows.Forms.Label()
        Me.PhoneButton = New CapaUtil.TellaNoBotonClick()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.BtnNombreCliente = New CapaUtil.TellaNoBotonClick()
        Me.ClientCodeButton = New CapaUtil.TellaNoBotonClick()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ClientPhoneLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DateButton = New CapaUtil.TellaNoBotonClick()
        Me.GridLista = New CapaUtil.TellaNoGrid()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.RoomLabel = New System.Windows.Forms.Label()
        Me.SearchButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.TablesPanel.SuspendLayout()
        CType(Me.ReservationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MealTypeGroup.SuspendLayout()
        CType(Me.MealTypeOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLista, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SearchButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 600)
        Me.PanelPie.Size = New System.Drawing.Size(999, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.HeaderPanel)
        Me.PanelPpal.Controls.Add(Me.TablesPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(999, 669)
        Me.PanelPpal.Controls.SetChildIndex(Me.TablesPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.HeaderPanel, 0)
        '
        'Panel4
        '
        Me.TablesPanel.BackColor = System.Drawing.Color.White
        Me.TablesPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TablesPanel.Controls.Add(Me.DiscountButton)
        Me.TablesPanel.Controls.Add(Me.Label4)
        Me.TablesPanel.Controls.Add(Me.Descuento)
        Me.TablesPanel.Controls.Add(Me.ClearTable8Button)
        Me.TablesPanel.Controls.Add(Me.ClearTable10Button)
        Me.TablesPanel.Controls.Add(Me.ClearTable5Button)
        Me.TablesPanel.Controls.Add(Me.ClearTable6Button)
        Me.TablesPanel.Controls.Add(Me.ClearTable2Button)
        Me.TablesPanel.Controls.Add(Me.ClearTable4Button)
        Me.TablesPanel.Controls.Add(Me.LblDisponibles)
        Me.TablesPanel.Controls.Add(Me.Notas)
        Me.TablesPanel.Controls.Add(Me.NombreCliente)
        Me.TablesPanel.Controls.Add(Me.ClientCodeLabel)
        Me.TablesPanel.Controls.Add(Me.ScrollUpButton)
        Me.TablesPanel.Controls.Add(Me.HomeButton)
        Me.TablesPanel.Controls.Add(Me.EndButton)
        Me.TablesPanel.Controls.Add(Me.ScrollDownButton)
        Me.TablesPanel.Controls.Add(Me.TituloLista)
        Me.TablesPanel.Controls.Add(Me.Table10Button)
        Me.TablesPanel.Controls.Add(Me.Tables10Label)
        Me.TablesPanel.Controls.Add(Me.Tables10TextLabel)
        Me.TablesPanel.Controls.Add(Me.Table8Button)
        Me.TablesPanel.Controls.Add(Me.Tables8Label)
        Me.TablesPanel.Controls.Add(Me.Tables8TextLabel)
        Me.TablesPanel.Controls.Add(Me.Table6Button)
        Me.TablesPanel.Controls.Add(Me.Tables6Label)
        Me.TablesPanel.Controls.Add(Me.Tables6TextLabel)
        Me.TablesPanel.Controls.Add(Me.Table5Button)
        Me.TablesPanel.Controls.Add(Me.Tables5Label)
        Me.TablesPanel.Controls.Add(Me.Tables5TextLabel)
        Me.TablesPanel.Controls.Add(Me.Table4Button)
        Me.TablesPanel.Controls.Add(Me.Tables4Label)
        Me.TablesPanel.Controls.Add(Me.Tables4TextLabel)
        Me.TablesPanel.Controls.Add(Me.Table2Button)
        Me.TablesPanel.Controls.Add(Me.Tables2Label)
        Me.TablesPanel.Controls.Add(Me.Label6)
        Me.TablesPanel.Controls.Add(Me.Label3)
        Me.TablesPanel.Controls.Add(Me.NotesButton)
        Me.TablesPanel.Controls.Add(Me.BtnComensales)
        Me.TablesPanel.Controls.Add(Me.Comensales)
        Me.TablesPanel.Controls.Add(Me.Label2)
        Me.TablesPanel.Controls.Add(Me.MealTypeGroup)
        Me.TablesPanel.Controls.Add(Me.ReservationTimeButton)
        Me.TablesPanel.Controls.Add(Me.ReservationTimeLabel)
        Me.TablesPanel.Controls.Add(Me.FechaHora_Reserva)
        Me.TablesPanel.Controls.Add(Me.ClientLabel)
        Me.TablesPanel.Controls.Add(Me.PhoneButton)
        Me.TablesPanel.Controls.Add(Me.TimeLabel)
        Me.TablesPanel.Controls.Add(Me.BtnNombreCliente)
        Me.TablesPanel.Controls.Add(Me.ClientCodeButton)
        Me.TablesPanel.Controls.Add(Me.DateLabel)
        Me.TablesPanel.Controls.Add(Me.Label8)
        Me.TablesPanel.Controls.Add(Me.ClientPhoneLabel)
        Me.TablesPanel.Controls.Add(Me.DateButton)
        Me.TablesPanel.Controls.Add(Me.GridLista)
        Me.TablesPanel.Location = New System.Drawing.Point(6, 65)
        Me.TablesPanel.Name = "Panel4"
        Me.TablesPanel.Size = New System.Drawing.Size(986, 532)
        Me.TablesPanel.TabIndex = 172
        '
        'BtnDescuento
        '
        Me.DiscountButton.BackColor = System.Drawing.Color.Transparent
        Me.DiscountButton.CausesValidation = False
        Me.DiscountButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountButton.Location = New System.Drawing.Point(543, 210)
        Me.DiscountButton.Name = "BtnDescuento"
        Me.DiscountButton.Size = New System.Drawing.Size(45, 30)
        Me.DiscountButton.TabIndex = 524
        Me.DiscountButton.TabStop = False
        Me.DiscountButton.Text = ". . ."
        Me.DiscountButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(320, 212)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 23)
        Me.Label4.TabIndex = 523
        Me.Label4.Text = "%Descuento"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Descuento
        '
        Me.Descuento.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Descuento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Descuento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationsBindingSource, "Descuento", True))
        Me.Descuento.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descuento.Location = New System.Drawing.Point(462, 210)
        Me.Descuento.Name = "Descuento"
        Me.Descuento.Size = New System.Drawing.Size(75, 30)
        Me.Descuento.TabIndex = 522
        Me.Descuento.Text = "99,99"
        Me.Descuento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Descuento.Value = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.Descuento.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Porcentaje
        Me.Descuento.VerFechaLimite = New Date(0)
        '
        'ReservasHosteleriaBindingSource
        '
        Me.ReservationsBindingSource.DataMember = "Reservas_Hosteleria"
        Me.ReservationsBindingSource.DataSource = Me.ReservationsData
        '
        'DsReservasHosteleria
        '
        Me.ReservationsData.DataSetName = "DsReservasHosteleria"
        Me.ReservationsData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BtnBorrarMesa8
        '
        Me.ClearTable8Button.BackColor = System.Drawing.Color.Transparent
        Me.ClearTable8Button.CausesValidation = False
        Me.ClearTable8Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearTable8Button.Location = New System.Drawing.Point(733, 420)
        Me.ClearTable8Button.Name = "BtnBorrarMesa8"
        Me.ClearTable8Button.Size = New System.Drawing.Size(45, 30)
        Me.ClearTable8Button.TabIndex = 521
        Me.ClearTable8Button.TabStop = False
        Me.ClearTable8Button.Text = "X"
        Me.ClearTable8Button.UseVisualStyleBackColor = False
        '
        'BtnBorrarMesa10
        '
        Me.ClearTable10Button.BackColor = System.Drawing.Color.Transparent
        Me.ClearTable10Button.CausesValidation = False
        Me.ClearTable10Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearTable10Button.Location = New System.Drawing.Point(733, 461)
        Me.ClearTable10Button.Name = "BtnBorrarMesa10"
        Me.ClearTable10Button.Size = New System.Drawing.Size(45, 30)
        Me.ClearTable10Button.TabIndex = 520
        Me.ClearTable10Button.TabStop = False
        Me.ClearTable10Button.Text = "X"
        Me.ClearTable10Button.UseVisualStyleBackColor = False
        '
        'BtnBorrarMesa5
        '
        Me.ClearTable5Button.BackColor = System.Drawing.Color.Transparent
        Me.ClearTable5Button.CausesValidation = False
        Me.ClearTable5Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearTable5Button.Location = New System.Drawing.Point(733, 338)
        Me.ClearTable5Button.Name = "BtnBorrarMesa5"
        Me.ClearTable5Button.Size = New System.Drawing.Size(45, 30)
        Me.ClearTable5Button.TabIndex = 519
        Me.ClearTable5Button.TabStop = False
        Me.ClearTable5Button.Text = "X"
        Me.ClearTable5Button.UseVisualStyleBackColor = False
        '
        'BtnBorrarMesa6
        '
        Me.ClearTable6Button.BackColor = System.Drawing.Color.Transparent
        Me.ClearTable6Button.CausesValidation = False
        Me.ClearTable6Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearTable6Button.Location = New System.Drawing.Point(733, 379)
        Me.ClearTable6Button.Name = "BtnBorrarMesa6"
        Me.ClearTable6Button.Size = New System.Drawing.Size(45, 30)
        Me.ClearTable6Button.TabIndex = 518
        Me.ClearTable6Button.TabStop = False
        Me.ClearTable6Button.Text = "X"
        Me.ClearTable6Button.UseVisualStyleBackColor = False
        '
        'BtnBorrarMesa2
        '
        Me.ClearTable2Button.BackColor = System.Drawing.Color.Transparent
        Me.ClearTable2Button.CausesValidation = False
        Me.ClearTable2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearTable2Button.Location = New System.Drawing.Point(733, 256)
        Me.ClearTable2Button.Name = "BtnBorrarMesa2"
        Me.ClearTable2Button.Size = New System.Drawing.Size(45, 30)
        Me.ClearTable2Button.TabIndex = 517
        Me.ClearTable2Button.TabStop = False
        Me.ClearTable2Button.Text = "X"
        Me.ClearTable2Button.UseVisualStyleBackColor = False
        '
        'BtnBorrarMesa4
        '
        Me.ClearTable4Button.BackColor = System.Drawing.Color.Transparent
        Me.ClearTable4Button.CausesValidation = False
        Me.ClearTable4Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearTable4Button.Location = New System.Drawing.Point(733, 297)
        Me.ClearTable4Button.Name = "BtnBorrarMesa4"
        Me.ClearTable4Button.Size = New System.Drawing.Size(45, 30)
        Me.ClearTable4Button.TabIndex = 516
        Me.ClearTable4Button.TabStop = False
        Me.ClearTable4Button.Text = "X"
        Me.ClearTable4Button.UseVisualStyleBackColor = False
        '
        'LblDisponibles
        '
        Me.LblDisponibles.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblDisponibles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblDisponibles.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDisponibles.ForeColor = System.Drawing.Color.Maroon
        Me.LblDisponibles.Location = New System.Drawing.Point(790, 60)
        Me.LblDisponibles.Name = "LblDisponibles"
        Me.LblDisponibles.Size = New System.Drawing.Size(138, 53)
        Me.LblDisponibles.TabIndex = 514
        Me.LblDisponibles.Text = "No Hay Mesas Disponibles."
        Me.LblDisponibles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblDisponibles.Visible = False
        '
        'Notas
        '
        Me.Notas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Notas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Notas.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReservationsBindingSource, "Notas", True))
        Me.Notas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Notas.Location = New System.Drawing.Point(83, 256)
        Me.Notas.Name = "Notas"
        Me.Notas.Size = New System.Drawing.Size(331, 243)
        Me.Notas.TabIndex = 513
        '
        'NombreCliente
        '
        Me.NombreCliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NombreCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NombreCliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationsBindingSource, "Nombre_Cliente", True))
        Me.NombreCliente.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreCliente.Location = New System.Drawing.Point(83, 159)
        Me.NombreCliente.Name = "NombreCliente"
        Me.NombreCliente.Size = New System.Drawing.Size(454, 30)
        Me.NombreCliente.TabIndex = 511
        Me.NombreCliente.Text = "1234567890123456789012345678901234567890"
        Me.NombreCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NombreCliente.Value = "1234567890123456789012345678901234567890"
        Me.NombreCliente.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloFecha
        Me.NombreCliente.VerFechaLimite = New Date(0)
        '
        'CodigoCliente
        '
        Me.ClientCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientCodeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationsBindingSource, "Codigo_Cliente", True))
        Me.ClientCodeLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCodeLabel.Location = New System.Drawing.Point(603, 159)
        Me.ClientCodeLabel.Name = "CodigoCliente"
        Me.ClientCodeLabel.Size = New System.Drawing.Size(101, 30)
        Me.ClientCodeLabel.TabIndex = 510
        Me.ClientCodeLabel.Text = "4"
        Me.ClientCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ClientCodeLabel.Value = New Decimal(New Integer() {4, 0, 0, 0})
        Me.ClientCodeLabel.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloFecha
        Me.ClientCodeLabel.VerFechaLimite = New Date(0)
        '
        'BtnUp
        '
        Me.ScrollUpButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ScrollUpButton.Appearance = Appearance10
        Me.ScrollUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollUpButton.ConHover = True
        Me.ScrollUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ScrollUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.ScrollUpButton.Image = Nothing
        Me.ScrollUpButton.Location = New System.Drawing.Point(936, 109)
        Me.ScrollUpButton.Name = "BtnUp"
        Me.ScrollUpButton.PressedAppearance = Appearance10
        Me.ScrollUpButton.Size = New System.Drawing.Size(43, 43)
        Me.ScrollUpButton.TabIndex = 506
        Me.ScrollUpButton.Text = Nothing
        Me.ScrollUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'BtnInicio
        '
        Me.HomeButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HomeButton.Appearance = Appearance11
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(936, 59)
        Me.HomeButton.Name = "BtnInicio"
        Me.HomeButton.PressedAppearance = Appearance11
        Me.HomeButton.Size = New System.Drawing.Size(43, 43)
        Me.HomeButton.TabIndex = 505
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioHorizontal
        '
        'BtnFin
        '
        Me.EndButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EndButton.Appearance = Appearance12
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(936, 459)
        Me.EndButton.Name = "BtnFin"
        Me.EndButton.PressedAppearance = Appearance12
        Me.EndButton.Size = New System.Drawing.Size(43, 43)
        Me.EndButton.TabIndex = 508
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinHorizontal
        '
        'BtnDown
        '
        Me.ScrollDownButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ScrollDownButton.Appearance = Appearance13
        Me.ScrollDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollDownButton.ConHover = True
        Me.ScrollDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ScrollDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.ScrollDownButton.Image = Nothing
        Me.ScrollDownButton.Location = New System.Drawing.Point(936, 407)
        Me.ScrollDownButton.Name = "BtnDown"
        Me.ScrollDownButton.PressedAppearance = Appearance13
        Me.ScrollDownButton.Size = New System.Drawing.Size(43, 43)
        Me.ScrollDownButton.TabIndex = 507
        Me.ScrollDownButton.Text = Nothing
        Me.ScrollDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'TituloLista
        '
        Me.TituloLista.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TituloLista.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TituloLista.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TituloLista.Location = New System.Drawing.Point(789, 26)
        Me.TituloLista.Name = "TituloLista"
        Me.TituloLista.Size = New System.Drawing.Size(138, 27)
        Me.TituloLista.TabIndex = 504
        Me.TituloLista.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMesa_10
        '
        Me.Table10Button.BackColor = System.Drawing.Color.Transparent
        Me.Table10Button.CausesValidation = False
        Me.Table10Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Table10Button.Location = New System.Drawing.Point(682, 461)
        Me.Table10Button.Name = "BtnMesa_10"
        Me.Table10Button.Size = New System.Drawing.Size(45, 30)
        Me.Table10Button.TabIndex = 198
        Me.Table10Button.TabStop = False
        Me.Table10Button.Text = ". . ."
        Me.Table10Button.UseVisualStyleBackColor = False
        '
        'Mesa_10
        '
        Me.Tables10Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables10Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables10Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationsBindingSource, "CantidadMesasDe_10", True))
        Me.Tables10Label.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables10Label.Location = New System.Drawing.Point(607, 461)
        Me.Tables10Label.Name = "Mesa_10"
        Me.Tables10Label.Size = New System.Drawing.Size(69, 30)
        Me.Tables10Label.TabIndex = 196
        Me.Tables10Label.Text = "4"
        Me.Tables10Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tables10Label.Value = New Decimal(New Integer() {4, 0, 0, 0})
        Me.Tables10Label.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloFecha
        Me.Tables10Label.VerFechaLimite = New Date(0)
        '
        'Label10
        '
        Me.Tables10TextLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables10TextLabel.Location = New System.Drawing.Point(476, 463)
        Me.Tables10TextLabel.Name = "Label10"
        Me.Tables10TextLabel.Size = New System.Drawing.Size(128, 23)
        Me.Tables10TextLabel.TabIndex = 197
        Me.Tables10TextLabel.Text = "Mesas de 10"
        Me.Tables10TextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnMesa_8
        '
        Me.Table8Button.BackColor = System.Drawing.Color.Transparent
        Me.Table8Button.CausesValidation = False
        Me.Table8Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Table8Button.Location = New System.Drawing.Point(682, 420)
        Me.Table8Button.Name = "BtnMesa_8"
        Me.Table8Button.Size = New System.Drawing.Size(45, 30)
        Me.Table8Button.TabIndex = 195
        Me.Table8Button.TabStop = False
        Me.Table8Button.Text = ". . ."
        Me.Table8Button.UseVisualStyleBackColor = False
        '
        'Mesa_8
        '
        Me.Tables8Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables8Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables8Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationsBindingSource, "CantidadMesasDe_8", True))
        Me.Tables8Label.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables8Label.Location = New System.Drawing.Point(607, 420)
        Me.Tables8Label.Name = "Mesa_8"
        Me.Tables8Label.Size = New System.Drawing.Size(69, 30)
        Me.Tables8Label.TabIndex = 193
        Me.Tables8Label.Text = "4"
        Me.Tables8Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tables8Label.Value = New Decimal(New Integer() {4, 0, 0, 0})
        Me.Tables8Label.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloFecha
        Me.Tables8Label.VerFechaLimite = New Date(0)
        '
        'Label11
        '
        Me.Tables8TextLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables8TextLabel.Location = New System.Drawing.Point(476, 424)
        Me.Tables8TextLabel.Name = "Label11"
        Me.Tables8TextLabel.Size = New System.Drawing.Size(121, 23)
        Me.Tables8TextLabel.TabIndex = 194
        Me.Tables8TextLabel.Text = "Mesas de 8"
        Me.Tables8TextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnMesa_6
        '
        Me.Table6Button.BackColor = System.Drawing.Color.Transparent
        Me.Table6Button.CausesValidation = False
        Me.Table6Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Table6Button.Location = New System.Drawing.Point(682, 379)
        Me.Table6Button.Name = "BtnMesa_6"
        Me.Table6Button.Size = New System.Drawing.Size(45, 30)
        Me.Table6Button.TabIndex = 192
        Me.Table6Button.TabStop = False
        Me.Table6Button.Text = ". . ."
        Me.Table6Button.UseVisualStyleBackColor = False
        '
        'Mesa_6
        '
        Me.Tables6Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables6Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables6Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationsBindingSource, "CantidadMesasDe_6", True))
        Me.Tables6Label.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables6Label.Location = New System.Drawing.Point(607, 379)
        Me.Tables6Label.Name = "Mesa_6"
        Me.Tables6Label.Size = New System.Drawing.Size(69, 30)
        Me.Tables6Label.TabIndex = 190
        Me.Tables6Label.Text = "4"
        Me.Tables6Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tables6Label.Value = New Decimal(New Integer() {4, 0, 0, 0})
        Me.Tables6Label.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloFecha
        Me.Tables6Label.VerFechaLimite = New Date(0)
        '
        'Label12
        '
        Me.Tables6TextLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables6TextLabel.Location = New System.Drawing.Point(476, 383)
        Me.Tables6TextLabel.Name = "Label12"
        Me.Tables6TextLabel.Size = New System.Drawing.Size(121, 23)
        Me.Tables6TextLabel.TabIndex = 191
        Me.Tables6TextLabel.Text = "Mesas de 6"
        Me.Tables6TextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnMesa_5
        '
        Me.Table5Button.BackColor = System.Drawing.Color.Transparent
        Me.Table5Button.CausesValidation = False
        Me.Table5Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Table5Button.Location = New System.Drawing.Point(682, 338)
        Me.Table5Button.Name = "BtnMesa_5"
        Me.Table5Button.Size = New System.Drawing.Size(45, 30)
        Me.Table5Button.TabIndex = 189
        Me.Table5Button.TabStop = False
        Me.Table5Button.Text = ". . ."
        Me.Table5Button.UseVisualStyleBackColor = False
        '
        'Mesa_5
        '
        Me.Tables5Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables5Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationsBindingSource, "CantidadMesasDe_5", True))
        Me.Tables5Label.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables5Label.Location = New System.Drawing.Point(607, 338)
        Me.Tables5Label.Name = "Mesa_5"
        Me.Tables5Label.Size = New System.Drawing.Size(69, 30)
        Me.Tables5Label.TabIndex = 187
        Me.Tables5Label.Text = "4"
        Me.Tables5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tables5Label.Value = New Decimal(New Integer() {4, 0, 0, 0})
        Me.Tables5Label.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloFecha
        Me.Tables5Label.VerFechaLimite = New Date(0)
        '
        'Label9
        '
        Me.Tables5TextLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables5TextLabel.Location = New System.Drawing.Point(476, 340)
        Me.Tables5TextLabel.Name = "Label9"
        Me.Tables5TextLabel.Size = New System.Drawing.Size(121, 23)
        Me.Tables5TextLabel.TabIndex = 188
        Me.Tables5TextLabel.Text = "Mesas de 5"
        Me.Tables5TextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnMesa_4
        '
        Me.Table4Button.BackColor = System.Drawing.Color.Transparent
        Me.Table4Button.CausesValidation = False
        Me.Table4Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Table4Button.Location = New System.Drawing.Point(682, 297)
        Me.Table4Button.Name = "BtnMesa_4"
        Me.Table4Button.Size = New System.Drawing.Size(45, 30)
        Me.Table4Button.TabIndex = 186
        Me.Table4Button.TabStop = False
        Me.Table4Button.Text = ". . ."
        Me.Table4Button.UseVisualStyleBackColor = False
        '
        'Mesa_4
        '
        Me.Tables4Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables4Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables4Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationsBindingSource, "CantidadMesasDe_4", True))
        Me.Tables4Label.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables4Label.Location = New System.Drawing.Point(607, 297)
        Me.Tables4Label.Name = "Mesa_4"
        Me.Tables4Label.Size = New System.Drawing.Size(69, 30)
        Me.Tables4Label.TabIndex = 184
        Me.Tables4Label.Text = "4"
        Me.Tables4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tables4Label.Value = New Decimal(New Integer() {4, 0, 0, 0})
        Me.Tables4Label.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloFecha
        Me.Tables4Label.VerFechaLimite = New Date(0)
        '
        'Label7
        '
        Me.Tables4TextLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables4TextLabel.Location = New System.Drawing.Point(476, 299)
        Me.Tables4TextLabel.Name = "Label7"
        Me.Tables4TextLabel.Size = New System.Drawing.Size(121, 23)
        Me.Tables4TextLabel.TabIndex = 185
        Me.Tables4TextLabel.Text = "Mesas de 4"
        Me.Tables4TextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnMesa_2
        '
        Me.Table2Button.BackColor = System.Drawing.Color.Transparent
        Me.Table2Button.CausesValidation = False
        Me.Table2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Table2Button.Location = New System.Drawing.Point(682, 256)
        Me.Table2Button.Name = "BtnMesa_2"
        Me.Table2Button.Size = New System.Drawing.Size(45, 30)
        Me.Table2Button.TabIndex = 183
        Me.Table2Button.TabStop = False
        Me.Table2Button.Text = ". . ."
        Me.Table2Button.UseVisualStyleBackColor = False
        '
        'Mesa_2
        '
        Me.Tables2Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables2Label.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationsBindingSource, "CantidadMesasDe_2", True))
        Me.Tables2Label.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables2Label.Location = New System.Drawing.Point(607, 256)
        Me.Tables2Label.Name = "Mesa_2"
        Me.Tables2Label.Size = New System.Drawing.Size(69, 30)
        Me.Tables2Label.TabIndex = 181
        Me.Tables2Label.Text = "4"
        Me.Tables2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tables2Label.Value = New Decimal(New Integer() {4, 0, 0, 0})
        Me.Tables2Label.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloFecha
        Me.Tables2Label.VerFechaLimite = New Date(0)
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(476, 260)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(121, 23)
        Me.Label6.TabIndex = 182
        Me.Label6.Text = "Mesas de 2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 260)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 23)
        Me.Label3.TabIndex = 178
        Me.Label3.Text = "Notas"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnNotas
        '
        Me.NotesButton.BackColor = System.Drawing.Color.Transparent
        Me.NotesButton.CausesValidation = False
        Me.NotesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesButton.Location = New System.Drawing.Point(420, 256)
        Me.NotesButton.Name = "BtnNotas"
        Me.NotesButton.Size = New System.Drawing.Size(45, 30)
        Me.NotesButton.TabIndex = 180
        Me.NotesButton.TabStop = False
        Me.NotesButton.Text = ". . ."
        Me.NotesButton.UseVisualStyleBackColor = False
        '
        'BtnComensales
        '
        Me.BtnComensales.BackColor = System.Drawing.Color.Transparent
        Me.BtnComensales.CausesValidation = False
        Me.BtnComensales.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnComensales.Location = New System.Drawing.Point(559, 94)
        Me.BtnComensales.Name = "BtnComensales"
        Me.BtnComensales.Size = New System.Drawing.Size(45, 30)
        Me.BtnComensales.TabIndex = 177
        Me.BtnComensales.TabStop = False
        Me.BtnComensales.Text = ". . ."
        Me.BtnComensales.UseVisualStyleBackColor = False
        '
        'Comensales
        '
        Me.Comensales.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Comensales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Comensales.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationsBindingSource, "Comensales", True))
        Me.Comensales.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comensales.Location = New System.Drawing.Point(484, 94)
        Me.Comensales.Name = "Comensales"
        Me.Comensales.Size = New System.Drawing.Size(69, 30)
        Me.Comensales.TabIndex = 175
        Me.Comensales.Text = "4"
        Me.Comensales.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Comensales.Value = New Decimal(New Integer() {4, 0, 0, 0})
        Me.Comensales.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloFecha
        Me.Comensales.VerFechaLimite = New Date(0)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(328, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 23)
        Me.Label2.TabIndex = 176
        Me.Label2.Text = "Comensales"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.MealTypeGroup.BackColor = System.Drawing.Color.White
        Me.MealTypeGroup.Controls.Add(Me.MealTypeOptions)
        Me.MealTypeGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MealTypeGroup.Location = New System.Drawing.Point(323, 15)
        Me.MealTypeGroup.Name = "GroupBox5"
        Me.MealTypeGroup.Size = New System.Drawing.Size(285, 64)
        Me.MealTypeGroup.TabIndex = 174
        Me.MealTypeGroup.TabStop = False
        '
        'ComidaCena
        '
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 9.0!
        Me.MealTypeOptions.Appearance = Appearance15
        Me.MealTypeOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.MealTypeOptions.ItemAppearance = Appearance14
        Appearance16.FontData.SizeInPoints = 14.0!
        ValueListItem1.Appearance = Appearance16
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Comida"
        Appearance18.FontData.SizeInPoints = 14.0!
        ValueListItem2.Appearance = Appearance18
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Cena"
        Me.MealTypeOptions.Items.Add(ValueListItem1)
        Me.MealTypeOptions.Items.Add(ValueListItem2)
        Me.MealTypeOptions.ItemSpacingHorizontal = 70
        Me.MealTypeOptions.Location = New System.Drawing.Point(22, 20)
        Me.MealTypeOptions.Name = "ComidaCena"
        Me.MealTypeOptions.Size = New System.Drawing.Size(246, 30)
        Me.MealTypeOptions.TabIndex = 166
        Me.MealTypeOptions.ValueMember = "1"
        '
        'BtnHoraReserva
        '
        Me.ReservationTimeButton.BackColor = System.Drawing.Color.Transparent
        Me.ReservationTimeButton.CausesValidation = False
        Me.ReservationTimeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReservationTimeButton.Location = New System.Drawing.Point(200, 91)
        Me.ReservationTimeButton.Name = "BtnHoraReserva"
        Me.ReservationTimeButton.Size = New System.Drawing.Size(45, 30)
        Me.ReservationTimeButton.TabIndex = 165
        Me.ReservationTimeButton.TabStop = False
        Me.ReservationTimeButton.Text = ". . ."
        Me.ReservationTimeButton.UseVisualStyleBackColor = False
        '
        'HoraReserva
        '
        Me.ReservationTimeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReservationTimeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReservationTimeLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReservationTimeLabel.Location = New System.Drawing.Point(83, 91)
        Me.ReservationTimeLabel.Name = "HoraReserva"
        Me.ReservationTimeLabel.Size = New System.Drawing.Size(111, 30)
        Me.ReservationTimeLabel.TabIndex = 163
        Me.ReservationTimeLabel.Text = "10:30"
        Me.ReservationTimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReservationTimeLabel.Value = New Date(1, 1, 1, 10, 30, 0, 0)
        Me.ReservationTimeLabel.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloFecha
        Me.ReservationTimeLabel.VerFechaLimite = New Date(0)
        '
        'FechaHora_Reserva
        '
        Me.FechaHora_Reserva.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaHora_Reserva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaHora_Reserva.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationsBindingSource, "FechaHora_Reserva", True))
        Me.FechaHora_Reserva.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaHora_Reserva.Location = New System.Drawing.Point(83, 35)
        Me.FechaHora_Reserva.Name = "FechaHora_Reserva"
        Me.FechaHora_Reserva.Size = New System.Drawing.Size(111, 30)
        Me.FechaHora_Reserva.TabIndex = 127
        Me.FechaHora_Reserva.Text = "27/10/2009"
        Me.FechaHora_Reserva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaHora_Reserva.Value = New Date(2009, 10, 27, 0, 0, 0, 0)
        Me.FechaHora_Reserva.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.FechaHora_Reserva.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'Label5
        '
        Me.ClientLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientLabel.Location = New System.Drawing.Point(7, 163)
        Me.ClientLabel.Name = "Label5"
        Me.ClientLabel.Size = New System.Drawing.Size(77, 23)
        Me.ClientLabel.TabIndex = 134
        Me.ClientLabel.Text = "Cliente"
        Me.ClientLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnTelefono
        '
        Me.PhoneButton.BackColor = System.Drawing.Color.Transparent
        Me.PhoneButton.CausesValidation = False
        Me.PhoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneButton.Location = New System.Drawing.Point(267, 210)
        Me.PhoneButton.Name = "BtnTelefono"
        Me.PhoneButton.Size = New System.Drawing.Size(45, 30)
        Me.PhoneButton.TabIndex = 150
        Me.PhoneButton.TabStop = False
        Me.PhoneButton.Text = ". . ."
        Me.PhoneButton.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.TimeLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLabel.Location = New System.Drawing.Point(7, 98)
        Me.TimeLabel.Name = "Label1"
        Me.TimeLabel.Size = New System.Drawing.Size(58, 23)
        Me.TimeLabel.TabIndex = 164
        Me.TimeLabel.Text = "Hora"
        Me.TimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnNombreCliente
        '
        Me.BtnNombreCliente.BackColor = System.Drawing.Color.Transparent
        Me.BtnNombreCliente.CausesValidation = False
        Me.BtnNombreCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNombreCliente.Location = New System.Drawing.Point(543, 159)
        Me.BtnNombreCliente.Name = "BtnNombreCliente"
        Me.BtnNombreCliente.Size = New System.Drawing.Size(45, 30)
        Me.BtnNombreCliente.TabIndex = 137
        Me.BtnNombreCliente.TabStop = False
        Me.BtnNombreCliente.Text = ". . ."
        Me.BtnNombreCliente.UseVisualStyleBackColor = False
        '
        'BtnCodCliente
        '
        Me.ClientCodeButton.BackColor = System.Drawing.Color.Transparent
        Me.ClientCodeButton.CausesValidation = False
        Me.ClientCodeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCodeButton.Location = New System.Drawing.Point(710, 159)
        Me.ClientCodeButton.Name = "BtnCodCliente"
        Me.ClientCodeButton.Size = New System.Drawing.Size(45, 30)
        Me.ClientCodeButton.TabIndex = 133
        Me.ClientCodeButton.TabStop = False
        Me.ClientCodeButton.Text = ". . ."
        Me.ClientCodeButton.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(7, 39)
        Me.DateLabel.Name = "Label14"
        Me.DateLabel.Size = New System.Drawing.Size(77, 23)
        Me.DateLabel.TabIndex = 82
        Me.DateLabel.Text = "Fecha"
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(7, 212)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 23)
        Me.Label8.TabIndex = 149
        Me.Label8.Text = "Tlf."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TelefonoCliente
        '
        Me.ClientPhoneLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientPhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientPhoneLabel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationsBindingSource, "Telefono_Cliente", True))
        Me.ClientPhoneLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientPhoneLabel.Location = New System.Drawing.Point(83, 210)
        Me.ClientPhoneLabel.Name = "TelefonoCliente"
        Me.ClientPhoneLabel.Size = New System.Drawing.Size(178, 30)
        Me.ClientPhoneLabel.TabIndex = 148
        Me.ClientPhoneLabel.Text = "123456789012345"
        Me.ClientPhoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClientPhoneLabel.Value = New Decimal(New Integer() {-2045911175, 28744, 0, 0})
        Me.ClientPhoneLabel.VerFechaLimite = New Date(0)
        '
        'BtnFechaReserva
        '
        Me.DateButton.BackColor = System.Drawing.Color.Transparent
        Me.DateButton.CausesValidation = False
        Me.DateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateButton.Location = New System.Drawing.Point(200, 35)
        Me.DateButton.Name = "BtnFechaReserva"
        Me.DateButton.Size = New System.Drawing.Size(45, 30)
        Me.DateButton.TabIndex = 128
        Me.DateButton.TabStop = False
        Me.DateButton.Text = ". . ."
        Me.DateButton.UseVisualStyleBackColor = False
        '
        'GridLista
        '
        Me.GridLista.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GridLista.ArribaAbajo = False
        Me.GridLista.AsignarLayoutEdicion = False
        Me.GridLista.AsignarLayoutLectura = False
        Me.GridLista.BloquearEdicion = False
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridLista.DisplayLayout.Appearance = Appearance4
        Me.GridLista.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridLista.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.GridLista.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.GridLista.DisplayLayout.InterBandSpacing = 0
        Me.GridLista.DisplayLayout.MaxColScrollRegions = 1
        Me.GridLista.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridLista.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridLista.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridLista.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridLista.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridLista.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.GridLista.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.GridLista.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.GridLista.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.FontData.BoldAsString = "False"
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridLista.DisplayLayout.Override.HeaderAppearance = Appearance6
        Me.GridLista.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance19.FontData.Name = "Arial"
        Appearance19.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.GridLista.DisplayLayout.Override.RowAlternateAppearance = Appearance19
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance17.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance17.FontData.Name = "Arial"
        Appearance17.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.GridLista.DisplayLayout.Override.RowAppearance = Appearance17
        Me.GridLista.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.GridLista.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.GridLista.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridLista.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLista.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLista.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.GridLista.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.GridLista.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        Me.GridLista.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridLista.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLista.Location = New System.Drawing.Point(790, 59)
        Me.GridLista.Name = "GridLista"
        Me.GridLista.Size = New System.Drawing.Size(138, 443)
        Me.GridLista.TabIndex = 509
        '
        'BtnAceptar
        '
        Me.AcceptButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AcceptButton.Appearance = Appearance9
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(774, 14)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance9
        Me.AcceptButton.Size = New System.Drawing.Size(124, 39)
        Me.AcceptButton.TabIndex = 70
        Me.AcceptButton.Text = "Grabar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'BtnCancelar
        '
        Me.CancelButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancelButton.Appearance = Appearance5
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(90, 14)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance5
        Me.CancelButton.Size = New System.Drawing.Size(124, 39)
        Me.CancelButton.TabIndex = 68
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Panel1
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.HeaderPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderPanel.Controls.Add(Me.RoomLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(6, 6)
        Me.HeaderPanel.Name = "Panel1"
        Me.HeaderPanel.Size = New System.Drawing.Size(986, 57)
        Me.HeaderPanel.TabIndex = 173
        '
        'LblSalon
        '
        Me.RoomLabel.BackColor = System.Drawing.Color.White
        Me.RoomLabel.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomLabel.ForeColor = System.Drawing.Color.Maroon
        Me.RoomLabel.Location = New System.Drawing.Point(3, 6)
        Me.RoomLabel.Name = "LblSalon"
        Me.RoomLabel.Size = New System.Drawing.Size(964, 41)
        Me.RoomLabel.TabIndex = 149
        Me.RoomLabel.Text = "SALÓN : "
        Me.RoomLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Consultar
        '
        Me.SearchButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SearchButton.Appearance = Appearance7
        Me.SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchButton.ConHover = True
        Me.SearchButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SearchButton.Image = Nothing
        Me.SearchButton.Location = New System.Drawing.Point(433, 14)
        Me.SearchButton.Name = "Consultar"
        Me.SearchButton.PressedAppearance = Appearance7
        Me.SearchButton.Size = New System.Drawing.Size(124, 39)
        Me.SearchButton.TabIndex = 71
        Me.SearchButton.Text = "Consultar"
        Me.SearchButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FormTpvReservasHosteleria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(999, 669)
        Me.Name = "FormTpvReservasHosteleria"
        Me.Text = "RESERVAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.TablesPanel.ResumeLayout(False)
        CType(Me.ReservationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MealTypeGroup.ResumeLayout(False)
        CType(Me.MealTypeOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLista, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TablesPanel As System.Windows.Forms.Panel
    Friend WithEvents ReservationTimeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ReservationTimeLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FechaHora_Reserva As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ClientLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents BtnNombreCliente As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClientCodeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ClientPhoneLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MealTypeOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Table10Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Tables10Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Tables10TextLabel As System.Windows.Forms.Label
    Friend WithEvents Table8Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Tables8Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Tables8TextLabel As System.Windows.Forms.Label
    Friend WithEvents Table6Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Tables6Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Tables6TextLabel As System.Windows.Forms.Label
    Friend WithEvents Table5Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Tables5Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Tables5TextLabel As System.Windows.Forms.Label
    Friend WithEvents Table4Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Tables4Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Tables4TextLabel As System.Windows.Forms.Label
    Friend WithEvents Table2Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Tables2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NotesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents BtnComensales As CapaUtil.TellaNoBotonClick
    Friend WithEvents Comensales As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MealTypeGroup As System.Windows.Forms.GroupBox
    Private WithEvents TituloLista As System.Windows.Forms.Label
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents RoomLabel As System.Windows.Forms.Label
    Friend WithEvents ScrollUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridLista As CapaUtil.TellaNoGrid
    Friend WithEvents ReservationsData As CapaDatos.DsReservasHosteleria
    Friend WithEvents ReservationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NombreCliente As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ClientCodeLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SearchButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Notas As System.Windows.Forms.Label
    Friend WithEvents LblDisponibles As System.Windows.Forms.Label
    Friend WithEvents ClearTable8Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearTable10Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearTable5Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearTable6Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearTable2Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearTable4Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents DiscountButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Descuento As CapaUtil.TellaNoLabelFormat
End Class
