Partial Class RoomChargeTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim editor1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim valueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim apBt As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim apCancel As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim apAceptar As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.RoomDataGroup = New System.Windows.Forms.GroupBox()
        Me.ChargeTypeGroup = New System.Windows.Forms.GroupBox()
        Me.ChargeTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.DatesPanel = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RoomCheckInLabel = New CapaUtil.TellaNoLabelFormat()
        Me.CheckOutCaptionLabel = New System.Windows.Forms.Label()
        Me.RoomCheckOutLabel = New CapaUtil.TellaNoLabelFormat()
        Me.CompanionsPanel = New System.Windows.Forms.Panel()
        Me.CompanionsCaptionLabel = New System.Windows.Forms.Label()
        Me.CompanionsListBox = New System.Windows.Forms.ListBox()
        Me.RoomButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RoomGuestLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RoomReservationLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RoomNumberEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.RoomCaptionLabel = New System.Windows.Forms.Label()
        Me.ChargeDataGroup = New System.Windows.Forms.GroupBox()
        Me.DocumentBaseLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DocumentIvaLabel = New CapaUtil.TellaNoLabelFormat()
        Me.IvaCaptionLabel = New System.Windows.Forms.Label()
        Me.DocumentTotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DocumentDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DateCaptionLabel = New System.Windows.Forms.Label()
        Me.TotalCaptionLabel = New System.Windows.Forms.Label()
        Me.DocumentNumberLabel = New System.Windows.Forms.Label()
        Me.DocumentCaptionLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Keyboard = New CapaUtil.zTecladoTactil()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.RoomDataGroup.SuspendLayout()
        Me.ChargeTypeGroup.SuspendLayout()
        CType(Me.ChargeTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DatesPanel.SuspendLayout()
        Me.CompanionsPanel.SuspendLayout()
        CType(Me.RoomNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ChargeDataGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 585)
        Me.PanelPie.Size = New System.Drawing.Size(944, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Keyboard)
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(944, 654)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Keyboard, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.RoomDataGroup)
        Me.ContentPanel.Controls.Add(Me.ChargeDataGroup)
        Me.ContentPanel.Location = New System.Drawing.Point(8, 8)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(928, 311)
        Me.ContentPanel.TabIndex = 0
        '
        'GroupBox2
        '
        Me.RoomDataGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RoomDataGroup.Controls.Add(Me.ChargeTypeGroup)
        Me.RoomDataGroup.Controls.Add(Me.DatesPanel)
        Me.RoomDataGroup.Controls.Add(Me.CompanionsPanel)
        Me.RoomDataGroup.Controls.Add(Me.RoomButton)
        Me.RoomDataGroup.Controls.Add(Me.RoomGuestLabel)
        Me.RoomDataGroup.Controls.Add(Me.Label8)
        Me.RoomDataGroup.Controls.Add(Me.RoomReservationLabel)
        Me.RoomDataGroup.Controls.Add(Me.Label3)
        Me.RoomDataGroup.Controls.Add(Me.RoomNumberEditor)
        Me.RoomDataGroup.Controls.Add(Me.RoomCaptionLabel)
        Me.RoomDataGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomDataGroup.Location = New System.Drawing.Point(19, 131)
        Me.RoomDataGroup.Name = "GroupBox2"
        Me.RoomDataGroup.Size = New System.Drawing.Size(901, 173)
        Me.RoomDataGroup.TabIndex = 0
        Me.RoomDataGroup.TabStop = False
        Me.RoomDataGroup.Text = "Datos de la Habitación"
        '
        'GroupBoxTipoDeCargo
        '
        Me.ChargeTypeGroup.Controls.Add(Me.ChargeTypeOption)
        Me.ChargeTypeGroup.Location = New System.Drawing.Point(246, 94)
        Me.ChargeTypeGroup.Name = "GroupBoxTipoDeCargo"
        Me.ChargeTypeGroup.Size = New System.Drawing.Size(233, 65)
        Me.ChargeTypeGroup.TabIndex = 57
        Me.ChargeTypeGroup.TabStop = False
        Me.ChargeTypeGroup.Text = "Tipo de Cargo"
        '
        'TellaNoEditorOptionHuespedAgencia
        '
        editor1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ChargeTypeOption.Appearance = editor1
        Me.ChargeTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.ChargeTypeOption.BloquearEdicion = False
        Me.ChargeTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ChargeTypeOption.CheckedIndex = 0
        Me.ChargeTypeOption.ItemAppearance = appearance1
        valueListItem1.DataValue = CType(False, Object)
        valueListItem1.DisplayText = "Huésped"
        valueListItem2.DataValue = CType(True, Object)
        valueListItem2.DisplayText = "Agencia/Empresa"
        Me.ChargeTypeOption.Items.Add(valueListItem1)
        Me.ChargeTypeOption.Items.Add(valueListItem2)
        Me.ChargeTypeOption.ItemSpacingVertical = 5
        Me.ChargeTypeOption.Location = New System.Drawing.Point(19, 17)
        Me.ChargeTypeOption.Name = "TellaNoEditorOptionHuespedAgencia"
        Me.ChargeTypeOption.Size = New System.Drawing.Size(208, 40)
        Me.ChargeTypeOption.TabIndex = 56
        Me.ChargeTypeOption.Text = "Huésped"
        '
        'PanelFechas
        '
        Me.DatesPanel.Controls.Add(Me.Label4)
        Me.DatesPanel.Controls.Add(Me.RoomCheckInLabel)
        Me.DatesPanel.Controls.Add(Me.CheckOutCaptionLabel)
        Me.DatesPanel.Controls.Add(Me.RoomCheckOutLabel)
        Me.DatesPanel.Location = New System.Drawing.Point(6, 94)
        Me.DatesPanel.Name = "PanelFechas"
        Me.DatesPanel.Size = New System.Drawing.Size(234, 65)
        Me.DatesPanel.TabIndex = 55
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 22)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Fecha Entrada"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblHabFechaE
        '
        Me.RoomCheckInLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RoomCheckInLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoomCheckInLabel.Location = New System.Drawing.Point(124, 2)
        Me.RoomCheckInLabel.Name = "LblHabFechaE"
        Me.RoomCheckInLabel.Size = New System.Drawing.Size(106, 22)
        Me.RoomCheckInLabel.TabIndex = 23
        Me.RoomCheckInLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RoomCheckInLabel.Value = Nothing
        Me.RoomCheckInLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label9
        '
        Me.CheckOutCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckOutCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckOutCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckOutCaptionLabel.Location = New System.Drawing.Point(12, 35)
        Me.CheckOutCaptionLabel.Name = "Label9"
        Me.CheckOutCaptionLabel.Size = New System.Drawing.Size(94, 22)
        Me.CheckOutCaptionLabel.TabIndex = 29
        Me.CheckOutCaptionLabel.Text = "Fecha Salida"
        Me.CheckOutCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblHabFechaS
        '
        Me.RoomCheckOutLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RoomCheckOutLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoomCheckOutLabel.Location = New System.Drawing.Point(124, 35)
        Me.RoomCheckOutLabel.Name = "LblHabFechaS"
        Me.RoomCheckOutLabel.Size = New System.Drawing.Size(106, 22)
        Me.RoomCheckOutLabel.TabIndex = 30
        Me.RoomCheckOutLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RoomCheckOutLabel.Value = Nothing
        Me.RoomCheckOutLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'PanelHuespedesHabitacion
        '
        Me.CompanionsPanel.Controls.Add(Me.CompanionsCaptionLabel)
        Me.CompanionsPanel.Controls.Add(Me.CompanionsListBox)
        Me.CompanionsPanel.Location = New System.Drawing.Point(372, 59)
        Me.CompanionsPanel.Name = "PanelHuespedesHabitacion"
        Me.CompanionsPanel.Size = New System.Drawing.Size(523, 114)
        Me.CompanionsPanel.TabIndex = 54
        '
        'LabelAcompanyantes
        '
        Me.CompanionsCaptionLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CompanionsCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CompanionsCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanionsCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanionsCaptionLabel.Location = New System.Drawing.Point(0, 3)
        Me.CompanionsCaptionLabel.Name = "LabelAcompanyantes"
        Me.CompanionsCaptionLabel.Size = New System.Drawing.Size(107, 22)
        Me.CompanionsCaptionLabel.TabIndex = 54
        Me.CompanionsCaptionLabel.Text = "Acompañantes"
        Me.CompanionsCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListBoxAcompanyantes
        '
        Me.CompanionsListBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CompanionsListBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CompanionsListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanionsListBox.FormattingEnabled = True
        Me.CompanionsListBox.ItemHeight = 15
        Me.CompanionsListBox.Location = New System.Drawing.Point(113, 3)
        Me.CompanionsListBox.Name = "ListBoxAcompanyantes"
        Me.CompanionsListBox.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.CompanionsListBox.Size = New System.Drawing.Size(405, 92)
        Me.CompanionsListBox.TabIndex = 53
        '
        'BtnHabitacion
        '
        Me.RoomButton.Appearance = apBt
        Me.RoomButton.BackColor = System.Drawing.Color.Transparent
        Me.RoomButton.ConHover = True
        Me.RoomButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RoomButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.RoomButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.RoomButton.Image = Nothing
        Me.RoomButton.Location = New System.Drawing.Point(242, 28)
        Me.RoomButton.Name = "BtnHabitacion"
        Me.RoomButton.PressedAppearance = apBt
        Me.RoomButton.Size = New System.Drawing.Size(124, 55)
        Me.RoomButton.TabIndex = 52
        Me.RoomButton.Text = "Habitación"
        Me.RoomButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RoomButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LblHabHuesped
        '
        Me.RoomGuestLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RoomGuestLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoomGuestLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomGuestLabel.Location = New System.Drawing.Point(485, 28)
        Me.RoomGuestLabel.Name = "LblHabHuesped"
        Me.RoomGuestLabel.Size = New System.Drawing.Size(405, 22)
        Me.RoomGuestLabel.TabIndex = 34
        Me.RoomGuestLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(372, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 22)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Huésped"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblHabReserva
        '
        Me.RoomReservationLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RoomReservationLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoomReservationLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomReservationLabel.Location = New System.Drawing.Point(130, 61)
        Me.RoomReservationLabel.Name = "LblHabReserva"
        Me.RoomReservationLabel.Size = New System.Drawing.Size(106, 22)
        Me.RoomReservationLabel.TabIndex = 32
        Me.RoomReservationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 22)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "N. Reserva"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtNumHab
        '
        Me.RoomNumberEditor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RoomNumberEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomNumberEditor.Location = New System.Drawing.Point(130, 28)
        Me.RoomNumberEditor.MaxLength = 40
        Me.RoomNumberEditor.Name = "TxtNumHab"
        Me.RoomNumberEditor.Size = New System.Drawing.Size(106, 22)
        Me.RoomNumberEditor.TabIndex = 23
        '
        'Label10
        '
        Me.RoomCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RoomCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoomCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomCaptionLabel.Location = New System.Drawing.Point(18, 28)
        Me.RoomCaptionLabel.Name = "Label10"
        Me.RoomCaptionLabel.Size = New System.Drawing.Size(94, 22)
        Me.RoomCaptionLabel.TabIndex = 17
        Me.RoomCaptionLabel.Text = "Habitación"
        Me.RoomCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxDatosDeCargo
        '
        Me.ChargeDataGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChargeDataGroup.Controls.Add(Me.DocumentBaseLabel)
        Me.ChargeDataGroup.Controls.Add(Me.Label6)
        Me.ChargeDataGroup.Controls.Add(Me.DocumentIvaLabel)
        Me.ChargeDataGroup.Controls.Add(Me.IvaCaptionLabel)
        Me.ChargeDataGroup.Controls.Add(Me.DocumentTotalLabel)
        Me.ChargeDataGroup.Controls.Add(Me.DocumentDateLabel)
        Me.ChargeDataGroup.Controls.Add(Me.DateCaptionLabel)
        Me.ChargeDataGroup.Controls.Add(Me.TotalCaptionLabel)
        Me.ChargeDataGroup.Controls.Add(Me.DocumentNumberLabel)
        Me.ChargeDataGroup.Controls.Add(Me.DocumentCaptionLabel)
        Me.ChargeDataGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeDataGroup.Location = New System.Drawing.Point(19, 12)
        Me.ChargeDataGroup.Name = "GroupBoxDatosDeCargo"
        Me.ChargeDataGroup.Size = New System.Drawing.Size(902, 104)
        Me.ChargeDataGroup.TabIndex = 0
        Me.ChargeDataGroup.TabStop = False
        Me.ChargeDataGroup.Text = "Datos del Cargo a Traspasar"
        '
        'LblDocBase
        '
        Me.DocumentBaseLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DocumentBaseLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocumentBaseLabel.Location = New System.Drawing.Point(213, 65)
        Me.DocumentBaseLabel.Name = "LblDocBase"
        Me.DocumentBaseLabel.Size = New System.Drawing.Size(105, 22)
        Me.DocumentBaseLabel.TabIndex = 28
        Me.DocumentBaseLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DocumentBaseLabel.Value = Nothing
        Me.DocumentBaseLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.DocumentBaseLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(138, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 22)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Base"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDocIva
        '
        Me.DocumentIvaLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DocumentIvaLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocumentIvaLabel.Location = New System.Drawing.Point(413, 65)
        Me.DocumentIvaLabel.Name = "LblDocIva"
        Me.DocumentIvaLabel.Size = New System.Drawing.Size(105, 22)
        Me.DocumentIvaLabel.TabIndex = 26
        Me.DocumentIvaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DocumentIvaLabel.Value = Nothing
        Me.DocumentIvaLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.DocumentIvaLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.IvaCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IvaCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IvaCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IvaCaptionLabel.Location = New System.Drawing.Point(338, 65)
        Me.IvaCaptionLabel.Name = "Label5"
        Me.IvaCaptionLabel.Size = New System.Drawing.Size(69, 22)
        Me.IvaCaptionLabel.TabIndex = 25
        Me.IvaCaptionLabel.Text = "IVA"
        Me.IvaCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDocTotal
        '
        Me.DocumentTotalLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DocumentTotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DocumentTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocumentTotalLabel.Location = New System.Drawing.Point(654, 65)
        Me.DocumentTotalLabel.Name = "LblDocTotal"
        Me.DocumentTotalLabel.Size = New System.Drawing.Size(111, 22)
        Me.DocumentTotalLabel.TabIndex = 24
        Me.DocumentTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DocumentTotalLabel.Value = Nothing
        Me.DocumentTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.DocumentTotalLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblDocFecha
        '
        Me.DocumentDateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DocumentDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DocumentDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocumentDateLabel.Location = New System.Drawing.Point(655, 26)
        Me.DocumentDateLabel.Name = "LblDocFecha"
        Me.DocumentDateLabel.Size = New System.Drawing.Size(110, 22)
        Me.DocumentDateLabel.TabIndex = 23
        Me.DocumentDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DocumentDateLabel.Value = Nothing
        Me.DocumentDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblFecha
        '
        Me.DateCaptionLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaptionLabel.Location = New System.Drawing.Point(538, 26)
        Me.DateCaptionLabel.Name = "LblFecha"
        Me.DateCaptionLabel.Size = New System.Drawing.Size(110, 22)
        Me.DateCaptionLabel.TabIndex = 21
        Me.DateCaptionLabel.Text = "Fecha Factura"
        Me.DateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.TotalCaptionLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCaptionLabel.Location = New System.Drawing.Point(538, 65)
        Me.TotalCaptionLabel.Name = "Label16"
        Me.TotalCaptionLabel.Size = New System.Drawing.Size(110, 22)
        Me.TotalCaptionLabel.TabIndex = 19
        Me.TotalCaptionLabel.Text = "Total"
        Me.TotalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDocNumero
        '
        Me.DocumentNumberLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DocumentNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocumentNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentNumberLabel.Location = New System.Drawing.Point(256, 26)
        Me.DocumentNumberLabel.Name = "LblDocNumero"
        Me.DocumentNumberLabel.Size = New System.Drawing.Size(262, 22)
        Me.DocumentNumberLabel.TabIndex = 18
        Me.DocumentNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDocumento
        '
        Me.DocumentCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DocumentCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocumentCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentCaptionLabel.Location = New System.Drawing.Point(138, 26)
        Me.DocumentCaptionLabel.Name = "LblDocumento"
        Me.DocumentCaptionLabel.Size = New System.Drawing.Size(112, 22)
        Me.DocumentCaptionLabel.TabIndex = 17
        Me.DocumentCaptionLabel.Text = "Num. Factura"
        Me.DocumentCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnCancelar
        '
        Me.CancelButton.Appearance = apCancel
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(211, 16)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = apCancel
        Me.CancelButton.Size = New System.Drawing.Size(140, 35)
        Me.CancelButton.TabIndex = 51
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'BtnAceptar
        '
        Me.AcceptButton.Appearance = apAceptar
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(591, 16)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = apAceptar
        Me.AcceptButton.Size = New System.Drawing.Size(140, 35)
        Me.AcceptButton.TabIndex = 50
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Teclado
        '
        Me.Keyboard.BackColor = System.Drawing.SystemColors.Control
        Me.Keyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Keyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Keyboard.Location = New System.Drawing.Point(8, 325)
        Me.Keyboard.Name = "Teclado"
        Me.Keyboard.Size = New System.Drawing.Size(928, 256)
        Me.Keyboard.TabIndex = 24
        Me.Keyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.Keyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.Keyboard.zControlTexto = Me.RoomNumberEditor
        Me.Keyboard.zCursores = True
        Me.Keyboard.zEntradaTexto = False
        Me.Keyboard.zEnviarPulsacionToParentOwner = False
        Me.Keyboard.zPosicionFija = False
        Me.Keyboard.zTitulo = "Descripción Teclado"
        Me.Keyboard.zVisualizarTitulo = False
        '
        'RoomChargeTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(944, 654)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvTraspasoHotel"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASO DE CARGOS A HABITACIONES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.RoomDataGroup.ResumeLayout(False)
        Me.RoomDataGroup.PerformLayout()
        Me.ChargeTypeGroup.ResumeLayout(False)
        CType(Me.ChargeTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DatesPanel.ResumeLayout(False)
        Me.CompanionsPanel.ResumeLayout(False)
        CType(Me.RoomNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ChargeDataGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents Keyboard As CapaUtil.zTecladoTactil
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RoomButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ChargeDataGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TotalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DocumentNumberLabel As System.Windows.Forms.Label
    Friend WithEvents DocumentCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DocumentTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DocumentDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RoomDataGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RoomCheckInLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RoomCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DocumentBaseLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DocumentIvaLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IvaCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents RoomNumberEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents RoomCheckOutLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents CheckOutCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents RoomGuestLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RoomReservationLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CompanionsListBox As System.Windows.Forms.ListBox
    Friend WithEvents CompanionsPanel As System.Windows.Forms.Panel
    Friend WithEvents CompanionsCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DatesPanel As System.Windows.Forms.Panel
    Friend WithEvents ChargeTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents ChargeTypeGroup As System.Windows.Forms.GroupBox
End Class
