<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservationsQueryForm
    Inherits CapaUtil.FormBaseVisual

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Reservas_Hosteleria", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaQueHacemosLaReserva")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comida")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cena")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono_Cliente")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comensales")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CantidadMesasDe_2")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CantidadMesasDe_4")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CantidadMesasDe_5")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CantidadMesasDe_6")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CantidadMesasDe_8")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CantidadMesasDe_10")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaHora_Reserva")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaSinHora_Reserva")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descuento")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me._tabPageMain = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me._panelActions = New System.Windows.Forms.Panel
        Me._buttonPrint = New CapaUtil.TellaNoBotonSinFoco
        Me._buttonAssignOrder = New CapaUtil.TellaNoBotonSinFoco
        Me._buttonDeleteReservation = New CapaUtil.TellaNoBotonSinFoco
        Me._buttonDeleteReservations = New CapaUtil.TellaNoBotonSinFoco
        Me._buttonExit = New CapaUtil.TellaNoBotonSinFoco
        Me._panelSearchParams = New System.Windows.Forms.Panel
        Me._buttonAvailability = New CapaUtil.TellaNoBotonSinFoco
        Me._optionSetMealTypeMain = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me._buttonClearSalon = New CapaUtil.TellaNoBotonClick
        Me._labelSalonName = New System.Windows.Forms.Label
        Me._buttonSalonPicker = New CapaUtil.TellaNoBotonClick
        Me._labelSalonValue = New CapaUtil.TellaNoLabelFormat
        Me._labelSalonCaption = New System.Windows.Forms.Label
        Me._buttonLoad = New CapaUtil.TellaNoBotonSinFoco
        Me.Label4 = New System.Windows.Forms.Label
        Me._buttonDateFrom = New CapaUtil.TellaNoBotonClick
        Me._labelDateFrom = New CapaUtil.TellaNoLabelFormat
        Me._labelDateCaption = New System.Windows.Forms.Label
        Me._panelGridHost = New System.Windows.Forms.Panel
        Me._buttonViewReservation = New CapaUtil.TellaNoBotonBuscador
        Me._labelTotalReservations = New System.Windows.Forms.Label
        Me._gridReservations = New CapaUtil.TellaNoGrid
        Me._bindingSourceReservations = New System.Windows.Forms.BindingSource(Me.components)
        Me._dataSetReservationsMain = New CapaDatos.DsReservasHosteleria
        Me._buttonFinal = New CapaUtil.TellaNoBotonSinFoco
        Me._buttonHome = New CapaUtil.TellaNoBotonSinFoco
        Me._buttonDown = New CapaUtil.TellaNoBotonSinFoco
        Me._buttonUp = New CapaUtil.TellaNoBotonSinFoco
        Me._panelNameFilter = New System.Windows.Forms.Panel
        Me._labelNameHeader = New System.Windows.Forms.Label
        Me._touchKeyboard = New CapaUtil.zTecladoTactil
        Me._textFilterName = New System.Windows.Forms.TextBox
        Me._tabHost = New CapaUtil.TellaNoPestanya
        Me._tabSharedControlsPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me._bindingSourceTabs = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me._tabPageMain.SuspendLayout()
        Me._panelActions.SuspendLayout()
        Me._panelSearchParams.SuspendLayout()
        CType(Me._optionSetMealTypeMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._panelGridHost.SuspendLayout()
        CType(Me._gridReservations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._bindingSourceReservations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._dataSetReservationsMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._panelNameFilter.SuspendLayout()
        CType(Me._tabHost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._tabHost.SuspendLayout()
        CType(Me._bindingSourceTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me._tabHost)
        Me.PanelPpal.Size = New System.Drawing.Size(1015, 730)
        '
        '_tabPageMain
        '
        Me._tabPageMain.Controls.Add(Me._panelActions)
        Me._tabPageMain.Controls.Add(Me._panelSearchParams)
        Me._tabPageMain.Controls.Add(Me._panelGridHost)
        Me._tabPageMain.Controls.Add(Me._panelNameFilter)
        Me._tabPageMain.Location = New System.Drawing.Point(1, 23)
        Me._tabPageMain.Name = "UltraTabPageControl1"
        Me._tabPageMain.Size = New System.Drawing.Size(1003, 706)
        '
        '_panelActions
        '
        Me._panelActions.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me._panelActions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._panelActions.Controls.Add(Me._buttonPrint)
        Me._panelActions.Controls.Add(Me._buttonAssignOrder)
        Me._panelActions.Controls.Add(Me._buttonDeleteReservation)
        Me._panelActions.Controls.Add(Me._buttonDeleteReservations)
        Me._panelActions.Controls.Add(Me._buttonExit)
        Me._panelActions.Location = New System.Drawing.Point(805, 437)
        Me._panelActions.Name = "Panel5"
        Me._panelActions.Size = New System.Drawing.Size(190, 263)
        Me._panelActions.TabIndex = 71
        '
        '_buttonPrint
        '
        Me._buttonPrint.Appearance = Appearance1
        Me._buttonPrint.BackColor = System.Drawing.Color.Transparent
        Me._buttonPrint.ConHover = True
        Me._buttonPrint.DialogResult = System.Windows.Forms.DialogResult.None
        Me._buttonPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonPrint.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me._buttonPrint.Image = Nothing
        Me._buttonPrint.Location = New System.Drawing.Point(15, 62)
        Me._buttonPrint.Name = "BtnImprimir"
        Me._buttonPrint.PressedAppearance = Appearance1
        Me._buttonPrint.Size = New System.Drawing.Size(159, 40)
        Me._buttonPrint.TabIndex = 180
        Me._buttonPrint.Text = "Imprimir Pantalla"
        Me._buttonPrint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._buttonPrint.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        '_buttonAssignOrder
        '
        Me._buttonAssignOrder.Appearance = Appearance2
        Me._buttonAssignOrder.BackColor = System.Drawing.Color.Transparent
        Me._buttonAssignOrder.ConHover = True
        Me._buttonAssignOrder.DialogResult = System.Windows.Forms.DialogResult.None
        Me._buttonAssignOrder.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonAssignOrder.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me._buttonAssignOrder.Image = Nothing
        Me._buttonAssignOrder.Location = New System.Drawing.Point(15, 13)
        Me._buttonAssignOrder.Name = "BtnAsignarComanda"
        Me._buttonAssignOrder.PressedAppearance = Appearance2
        Me._buttonAssignOrder.Size = New System.Drawing.Size(159, 40)
        Me._buttonAssignOrder.TabIndex = 179
        Me._buttonAssignOrder.Text = "Asignar y Borrar"
        Me._buttonAssignOrder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._buttonAssignOrder.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        '_buttonDeleteReservation
        '
        Me._buttonDeleteReservation.Appearance = Appearance3
        Me._buttonDeleteReservation.BackColor = System.Drawing.Color.Transparent
        Me._buttonDeleteReservation.ConHover = True
        Me._buttonDeleteReservation.DialogResult = System.Windows.Forms.DialogResult.None
        Me._buttonDeleteReservation.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonDeleteReservation.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me._buttonDeleteReservation.Image = Nothing
        Me._buttonDeleteReservation.Location = New System.Drawing.Point(15, 111)
        Me._buttonDeleteReservation.Name = "BtnBorrarReserva"
        Me._buttonDeleteReservation.PressedAppearance = Appearance3
        Me._buttonDeleteReservation.Size = New System.Drawing.Size(159, 40)
        Me._buttonDeleteReservation.TabIndex = 70
        Me._buttonDeleteReservation.Text = "Borrar Reserva"
        Me._buttonDeleteReservation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._buttonDeleteReservation.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        '_buttonDeleteReservations
        '
        Me._buttonDeleteReservations.Appearance = Appearance4
        Me._buttonDeleteReservations.BackColor = System.Drawing.Color.Transparent
        Me._buttonDeleteReservations.ConHover = True
        Me._buttonDeleteReservations.DialogResult = System.Windows.Forms.DialogResult.None
        Me._buttonDeleteReservations.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonDeleteReservations.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me._buttonDeleteReservations.Image = Nothing
        Me._buttonDeleteReservations.Location = New System.Drawing.Point(15, 160)
        Me._buttonDeleteReservations.Name = "BtnBorrarReservas"
        Me._buttonDeleteReservations.PressedAppearance = Appearance4
        Me._buttonDeleteReservations.Size = New System.Drawing.Size(159, 40)
        Me._buttonDeleteReservations.TabIndex = 178
        Me._buttonDeleteReservations.Text = "Borrar Reservas"
        Me._buttonDeleteReservations.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._buttonDeleteReservations.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        '_buttonExit
        '
        Me._buttonExit.Appearance = Appearance5
        Me._buttonExit.BackColor = System.Drawing.Color.Transparent
        Me._buttonExit.ConHover = True
        Me._buttonExit.DialogResult = System.Windows.Forms.DialogResult.None
        Me._buttonExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonExit.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me._buttonExit.Image = Nothing
        Me._buttonExit.Location = New System.Drawing.Point(15, 209)
        Me._buttonExit.Name = "BtnSalir"
        Me._buttonExit.PressedAppearance = Appearance5
        Me._buttonExit.Size = New System.Drawing.Size(159, 40)
        Me._buttonExit.TabIndex = 68
        Me._buttonExit.Text = "SALIR"
        Me._buttonExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._buttonExit.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        '_panelSearchParams
        '
        Me._panelSearchParams.BackColor = System.Drawing.Color.White
        Me._panelSearchParams.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._panelSearchParams.Controls.Add(Me._buttonAvailability)
        Me._panelSearchParams.Controls.Add(Me._optionSetMealTypeMain)
        Me._panelSearchParams.Controls.Add(Me._buttonClearSalon)
        Me._panelSearchParams.Controls.Add(Me._labelSalonName)
        Me._panelSearchParams.Controls.Add(Me._buttonSalonPicker)
        Me._panelSearchParams.Controls.Add(Me._labelSalonValue)
        Me._panelSearchParams.Controls.Add(Me._labelSalonCaption)
        Me._panelSearchParams.Controls.Add(Me._buttonLoad)
        Me._panelSearchParams.Controls.Add(Me.Label4)
        Me._panelSearchParams.Controls.Add(Me._buttonDateFrom)
        Me._panelSearchParams.Controls.Add(Me._labelDateFrom)
        Me._panelSearchParams.Controls.Add(Me._labelDateCaption)
        Me._panelSearchParams.Location = New System.Drawing.Point(7, 8)
        Me._panelSearchParams.Name = "Panel1"
        Me._panelSearchParams.Size = New System.Drawing.Size(987, 73)
        Me._panelSearchParams.TabIndex = 25
        '
        '_buttonAvailability
        '
        Me._buttonAvailability.Appearance = Appearance6
        Me._buttonAvailability.BackColor = System.Drawing.Color.Transparent
        Me._buttonAvailability.ConHover = True
        Me._buttonAvailability.DialogResult = System.Windows.Forms.DialogResult.None
        Me._buttonAvailability.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me._buttonAvailability.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonAvailability.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me._buttonAvailability.Image = Nothing
        Me._buttonAvailability.Location = New System.Drawing.Point(747, 19)
        Me._buttonAvailability.Name = "BtnDisponibilidad"
        Me._buttonAvailability.PressedAppearance = Appearance6
        Me._buttonAvailability.Size = New System.Drawing.Size(119, 38)
        Me._buttonAvailability.TabIndex = 198
        Me._buttonAvailability.Text = "DISPONIBILIDAD"
        Me._buttonAvailability.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._buttonAvailability.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        '_optionSetMealTypeMain
        '
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me._optionSetMealTypeMain.Appearance = Appearance7
        Me._optionSetMealTypeMain.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me._optionSetMealTypeMain.ItemAppearance = Appearance8
        Appearance9.FontData.SizeInPoints = 14.0!
        ValueListItem1.Appearance = Appearance9
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Comida"
        Appearance10.FontData.SizeInPoints = 14.0!
        ValueListItem2.Appearance = Appearance10
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Cena"
        Me._optionSetMealTypeMain.Items.Add(ValueListItem1)
        Me._optionSetMealTypeMain.Items.Add(ValueListItem2)
        Me._optionSetMealTypeMain.ItemSpacingHorizontal = 70
        Me._optionSetMealTypeMain.Location = New System.Drawing.Point(235, 11)
        Me._optionSetMealTypeMain.Name = "ComidaCena"
        Me._optionSetMealTypeMain.Size = New System.Drawing.Size(105, 50)
        Me._optionSetMealTypeMain.TabIndex = 197
        Me._optionSetMealTypeMain.ValueMember = "1"
        '
        '_buttonClearSalon
        '
        Me._buttonClearSalon.BackColor = System.Drawing.Color.Transparent
        Me._buttonClearSalon.CausesValidation = False
        Me._buttonClearSalon.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonClearSalon.Location = New System.Drawing.Point(510, 27)
        Me._buttonClearSalon.Name = "BtnBorrarSalon"
        Me._buttonClearSalon.Size = New System.Drawing.Size(45, 24)
        Me._buttonClearSalon.TabIndex = 196
        Me._buttonClearSalon.TabStop = False
        Me._buttonClearSalon.Text = "X"
        Me._buttonClearSalon.UseVisualStyleBackColor = False
        '
        '_labelSalonName
        '
        Me._labelSalonName.BackColor = System.Drawing.Color.WhiteSmoke
        Me._labelSalonName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labelSalonName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me._labelSalonName.Location = New System.Drawing.Point(560, 27)
        Me._labelSalonName.Name = "LblSalon"
        Me._labelSalonName.Size = New System.Drawing.Size(181, 24)
        Me._labelSalonName.TabIndex = 193
        Me._labelSalonName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_buttonSalonPicker
        '
        Me._buttonSalonPicker.BackColor = System.Drawing.Color.Transparent
        Me._buttonSalonPicker.CausesValidation = False
        Me._buttonSalonPicker.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonSalonPicker.Location = New System.Drawing.Point(459, 27)
        Me._buttonSalonPicker.Name = "BtnSalon"
        Me._buttonSalonPicker.Size = New System.Drawing.Size(45, 23)
        Me._buttonSalonPicker.TabIndex = 192
        Me._buttonSalonPicker.TabStop = False
        Me._buttonSalonPicker.Text = ". . ."
        Me._buttonSalonPicker.UseVisualStyleBackColor = False
        '
        '_labelSalonValue
        '
        Me._labelSalonValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me._labelSalonValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labelSalonValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labelSalonValue.Location = New System.Drawing.Point(411, 27)
        Me._labelSalonValue.Name = "Salon"
        Me._labelSalonValue.Size = New System.Drawing.Size(42, 23)
        Me._labelSalonValue.TabIndex = 191
        Me._labelSalonValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._labelSalonValue.Value = Nothing
        Me._labelSalonValue.VerCeros = False
        Me._labelSalonValue.VerFechaLimite = New Date(CType(0, Long))
        '
        '_labelSalonCaption
        '
        Me._labelSalonCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labelSalonCaption.Location = New System.Drawing.Point(355, 27)
        Me._labelSalonCaption.Name = "Label1"
        Me._labelSalonCaption.Size = New System.Drawing.Size(50, 23)
        Me._labelSalonCaption.TabIndex = 190
        Me._labelSalonCaption.Text = "Salón"
        Me._labelSalonCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_buttonLoad
        '
        Me._buttonLoad.Appearance = Appearance11
        Me._buttonLoad.BackColor = System.Drawing.Color.Transparent
        Me._buttonLoad.ConHover = True
        Me._buttonLoad.DialogResult = System.Windows.Forms.DialogResult.None
        Me._buttonLoad.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me._buttonLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonLoad.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me._buttonLoad.Image = Nothing
        Me._buttonLoad.Location = New System.Drawing.Point(872, 19)
        Me._buttonLoad.Name = "BtnCargar"
        Me._buttonLoad.PressedAppearance = Appearance11
        Me._buttonLoad.Size = New System.Drawing.Size(106, 38)
        Me._buttonLoad.TabIndex = 174
        Me._buttonLoad.Text = "CARGAR"
        Me._buttonLoad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._buttonLoad.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(3, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 14)
        Me.Label4.TabIndex = 177
        Me.Label4.Text = "Parámetros de selección"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_buttonDateFrom
        '
        Me._buttonDateFrom.BackColor = System.Drawing.Color.Transparent
        Me._buttonDateFrom.CausesValidation = False
        Me._buttonDateFrom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonDateFrom.Location = New System.Drawing.Point(163, 27)
        Me._buttonDateFrom.Name = "BtnFechaIni"
        Me._buttonDateFrom.Size = New System.Drawing.Size(45, 23)
        Me._buttonDateFrom.TabIndex = 131
        Me._buttonDateFrom.TabStop = False
        Me._buttonDateFrom.Text = ". . ."
        Me._buttonDateFrom.UseVisualStyleBackColor = False
        '
        '_labelDateFrom
        '
        Me._labelDateFrom.BackColor = System.Drawing.Color.WhiteSmoke
        Me._labelDateFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labelDateFrom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labelDateFrom.Location = New System.Drawing.Point(78, 27)
        Me._labelDateFrom.Name = "LblFechaIni"
        Me._labelDateFrom.Size = New System.Drawing.Size(79, 23)
        Me._labelDateFrom.TabIndex = 130
        Me._labelDateFrom.Text = "27/10/2009"
        Me._labelDateFrom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._labelDateFrom.Value = New Date(2009, 10, 27, 0, 0, 0, 0)
        Me._labelDateFrom.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me._labelDateFrom.VerFechaLimite = New Date(CType(0, Long))
        '
        '_labelDateCaption
        '
        Me._labelDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labelDateCaption.Location = New System.Drawing.Point(21, 27)
        Me._labelDateCaption.Name = "Label14"
        Me._labelDateCaption.Size = New System.Drawing.Size(51, 23)
        Me._labelDateCaption.TabIndex = 129
        Me._labelDateCaption.Text = "Fecha "
        Me._labelDateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_panelGridHost
        '
        Me._panelGridHost.BackColor = System.Drawing.Color.White
        Me._panelGridHost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._panelGridHost.Controls.Add(Me._buttonViewReservation)
        Me._panelGridHost.Controls.Add(Me._labelTotalReservations)
        Me._panelGridHost.Controls.Add(Me._gridReservations)
        Me._panelGridHost.Controls.Add(Me._buttonFinal)
        Me._panelGridHost.Controls.Add(Me._buttonHome)
        Me._panelGridHost.Controls.Add(Me._buttonDown)
        Me._panelGridHost.Controls.Add(Me._buttonUp)
        Me._panelGridHost.Location = New System.Drawing.Point(7, 87)
        Me._panelGridHost.Name = "Panel2"
        Me._panelGridHost.Size = New System.Drawing.Size(987, 344)
        Me._panelGridHost.TabIndex = 26
        '
        '_buttonViewReservation
        '
        Me._buttonViewReservation.CausesValidation = False
        Me._buttonViewReservation.Cfg01_ControlEnlace = Nothing
        Me._buttonViewReservation.Cfg02_TablaSQL = Nothing
        Me._buttonViewReservation.Cfg03_ColumnasSQL = "*"
        Me._buttonViewReservation.Cfg04_WhereSQL = ""
        Me._buttonViewReservation.Cfg05_OrderBySQL = ""
        Me._buttonViewReservation.Cfg06_Enlazado_A_Clave = False
        Me._buttonViewReservation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonViewReservation.Image = Global.My.Resources.Resources.CUP_2
        Me._buttonViewReservation.Location = New System.Drawing.Point(931, 147)
        Me._buttonViewReservation.Name = "VerReserva"
        Me._buttonViewReservation.Size = New System.Drawing.Size(41, 36)
        Me._buttonViewReservation.TabIndex = 396
        Me._buttonViewReservation.TabStop = False
        Me._buttonViewReservation.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._buttonViewReservation.UseVisualStyleBackColor = True
        '
        '_labelTotalReservations
        '
        Me._labelTotalReservations.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me._labelTotalReservations.BackColor = System.Drawing.Color.Azure
        Me._labelTotalReservations.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labelTotalReservations.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labelTotalReservations.Location = New System.Drawing.Point(12, 317)
        Me._labelTotalReservations.Name = "LblTotalReservas"
        Me._labelTotalReservations.Size = New System.Drawing.Size(913, 18)
        Me._labelTotalReservations.TabIndex = 178
        Me._labelTotalReservations.Text = "Total: 5 reservas"
        '
        '_gridReservations
        '
        Me._gridReservations.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me._gridReservations.ArribaAbajo = False
        Me._gridReservations.AsignarLayoutEdicion = False
        Me._gridReservations.AsignarLayoutLectura = False
        Me._gridReservations.BloquearEdicion = False
        Me._gridReservations.DataSource = Me._bindingSourceReservations
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Black
        Me._gridReservations.DisplayLayout.Appearance = Appearance12
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19})
        Me._gridReservations.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me._gridReservations.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me._gridReservations.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me._gridReservations.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me._gridReservations.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance13.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me._gridReservations.DisplayLayout.GroupByBox.Appearance = Appearance13
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        Me._gridReservations.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance14
        Me._gridReservations.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me._gridReservations.DisplayLayout.GroupByBox.Hidden = True
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance15.BackColor2 = System.Drawing.SystemColors.Control
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me._gridReservations.DisplayLayout.GroupByBox.PromptAppearance = Appearance15
        Me._gridReservations.DisplayLayout.MaxColScrollRegions = 1
        Me._gridReservations.DisplayLayout.MaxRowScrollRegions = 1
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._gridReservations.DisplayLayout.Override.ActiveCellAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._gridReservations.DisplayLayout.Override.ActiveRowAppearance = Appearance17
        Me._gridReservations.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me._gridReservations.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me._gridReservations.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me._gridReservations.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me._gridReservations.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me._gridReservations.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me._gridReservations.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me._gridReservations.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Me._gridReservations.DisplayLayout.Override.CardAreaAppearance = Appearance18
        Appearance19.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me._gridReservations.DisplayLayout.Override.CellAppearance = Appearance19
        Me._gridReservations.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me._gridReservations.DisplayLayout.Override.CellPadding = 0
        Appearance20.BackColor = System.Drawing.SystemColors.Control
        Appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance20.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance20.BorderColor = System.Drawing.SystemColors.Window
        Me._gridReservations.DisplayLayout.Override.GroupByRowAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.Lavender
        Appearance21.BackColor2 = System.Drawing.Color.SlateGray
        Appearance21.ForeColor = System.Drawing.Color.Black
        Appearance21.TextHAlign = Infragistics.Win.HAlign.Left
        Me._gridReservations.DisplayLayout.Override.HeaderAppearance = Appearance21
        Me._gridReservations.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance22.BackColor = System.Drawing.Color.Azure
        Me._gridReservations.DisplayLayout.Override.RowAlternateAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.Lavender
        Appearance23.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me._gridReservations.DisplayLayout.Override.RowAppearance = Appearance23
        Me._gridReservations.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me._gridReservations.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me._gridReservations.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me._gridReservations.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me._gridReservations.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
        Me._gridReservations.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
        Me._gridReservations.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me._gridReservations.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me._gridReservations.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me._gridReservations.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me._gridReservations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._gridReservations.Location = New System.Drawing.Point(12, 8)
        Me._gridReservations.Name = "GridCabeceras"
        Me._gridReservations.Size = New System.Drawing.Size(913, 307)
        Me._gridReservations.TabIndex = 0
        '
        '_bindingSourceReservations
        '
        Me._bindingSourceReservations.DataMember = "Reservas_Hosteleria"
        Me._bindingSourceReservations.DataSource = Me._dataSetReservationsMain
        '
        '_dataSetReservationsMain
        '
        Me._dataSetReservationsMain.DataSetName = "DsReservasHosteleria"
        Me._dataSetReservationsMain.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '_buttonFinal
        '
        Me._buttonFinal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._buttonFinal.Appearance = Appearance25
        Me._buttonFinal.BackColor = System.Drawing.Color.Transparent
        Me._buttonFinal.ConHover = True
        Me._buttonFinal.DialogResult = System.Windows.Forms.DialogResult.None
        Me._buttonFinal.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me._buttonFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonFinal.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me._buttonFinal.Image = Nothing
        Me._buttonFinal.Location = New System.Drawing.Point(931, 277)
        Me._buttonFinal.Name = "BtnFinC"
        Me._buttonFinal.PressedAppearance = Appearance25
        Me._buttonFinal.Size = New System.Drawing.Size(42, 40)
        Me._buttonFinal.TabIndex = 97
        Me._buttonFinal.Text = Nothing
        Me._buttonFinal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._buttonFinal.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        '_buttonHome
        '
        Me._buttonHome.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._buttonHome.Appearance = Appearance26
        Me._buttonHome.BackColor = System.Drawing.Color.Transparent
        Me._buttonHome.ConHover = True
        Me._buttonHome.DialogResult = System.Windows.Forms.DialogResult.None
        Me._buttonHome.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me._buttonHome.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonHome.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me._buttonHome.Image = Nothing
        Me._buttonHome.Location = New System.Drawing.Point(931, 8)
        Me._buttonHome.Name = "BtnInicioC"
        Me._buttonHome.PressedAppearance = Appearance26
        Me._buttonHome.Size = New System.Drawing.Size(42, 40)
        Me._buttonHome.TabIndex = 94
        Me._buttonHome.Text = Nothing
        Me._buttonHome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._buttonHome.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        '_buttonDown
        '
        Me._buttonDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._buttonDown.Appearance = Appearance27
        Me._buttonDown.BackColor = System.Drawing.Color.Transparent
        Me._buttonDown.ConHover = True
        Me._buttonDown.DialogResult = System.Windows.Forms.DialogResult.None
        Me._buttonDown.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me._buttonDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonDown.Icono = CapaRecursos.BotonNaranja.IconoBoton.Flecha_Abajo
        Me._buttonDown.Image = Nothing
        Me._buttonDown.Location = New System.Drawing.Point(931, 231)
        Me._buttonDown.Name = "BtnDownC"
        Me._buttonDown.PressedAppearance = Appearance27
        Me._buttonDown.Size = New System.Drawing.Size(42, 40)
        Me._buttonDown.TabIndex = 96
        Me._buttonDown.Text = Nothing
        Me._buttonDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._buttonDown.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Flecha_Abajo
        '
        '_buttonUp
        '
        Me._buttonUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._buttonUp.Appearance = Appearance28
        Me._buttonUp.BackColor = System.Drawing.Color.Transparent
        Me._buttonUp.ConHover = True
        Me._buttonUp.DialogResult = System.Windows.Forms.DialogResult.None
        Me._buttonUp.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me._buttonUp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._buttonUp.Icono = CapaRecursos.BotonNaranja.IconoBoton.Flecha_Arriba
        Me._buttonUp.Image = Nothing
        Me._buttonUp.Location = New System.Drawing.Point(931, 54)
        Me._buttonUp.Name = "BtnUpC"
        Me._buttonUp.PressedAppearance = Appearance28
        Me._buttonUp.Size = New System.Drawing.Size(42, 40)
        Me._buttonUp.TabIndex = 95
        Me._buttonUp.Text = Nothing
        Me._buttonUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._buttonUp.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Flecha_Arriba
        '
        '_panelNameFilter
        '
        Me._panelNameFilter.BackColor = System.Drawing.Color.White
        Me._panelNameFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._panelNameFilter.Controls.Add(Me._labelNameHeader)
        Me._panelNameFilter.Controls.Add(Me._touchKeyboard)
        Me._panelNameFilter.Controls.Add(Me._textFilterName)
        Me._panelNameFilter.Location = New System.Drawing.Point(7, 437)
        Me._panelNameFilter.Name = "Panel8"
        Me._panelNameFilter.Size = New System.Drawing.Size(792, 263)
        Me._panelNameFilter.TabIndex = 75
        '
        '_labelNameHeader
        '
        Me._labelNameHeader.BackColor = System.Drawing.Color.Azure
        Me._labelNameHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._labelNameHeader.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labelNameHeader.Location = New System.Drawing.Point(10, 6)
        Me._labelNameHeader.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._labelNameHeader.Name = "Label5"
        Me._labelNameHeader.Size = New System.Drawing.Size(205, 24)
        Me._labelNameHeader.TabIndex = 72
        Me._labelNameHeader.Text = "NOMBRE"
        Me._labelNameHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_touchKeyboard
        '
        Me._touchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me._touchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._touchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._touchKeyboard.Location = New System.Drawing.Point(10, 35)
        Me._touchKeyboard.Margin = New System.Windows.Forms.Padding(4)
        Me._touchKeyboard.Name = "ZTecladoTactil1"
        Me._touchKeyboard.Size = New System.Drawing.Size(774, 225)
        Me._touchKeyboard.TabIndex = 74
        Me._touchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me._touchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me._touchKeyboard.zControlTexto = Me._textFilterName
        Me._touchKeyboard.zCursores = True
        Me._touchKeyboard.zEntradaTexto = False
        Me._touchKeyboard.zEnviarPulsacionToParentOwner = False
        Me._touchKeyboard.zPosicionFija = False
        Me._touchKeyboard.zTitulo = "Descripción Teclado"
        Me._touchKeyboard.zVisualizarTitulo = False
        '
        '_textFilterName
        '
        Me._textFilterName.BackColor = System.Drawing.Color.Black
        Me._textFilterName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._textFilterName.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._textFilterName.ForeColor = System.Drawing.Color.White
        Me._textFilterName.Location = New System.Drawing.Point(223, 6)
        Me._textFilterName.Margin = New System.Windows.Forms.Padding(4)
        Me._textFilterName.Name = "TextoFiltrarNombre"
        Me._textFilterName.Size = New System.Drawing.Size(561, 25)
        Me._textFilterName.TabIndex = 73
        '
        '_tabHost
        '
        Appearance29.BackColor = System.Drawing.Color.White
        Me._tabHost.ActiveTabAppearance = Appearance29
        Me._tabHost.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance30.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance30.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance30.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance30.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance30.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me._tabHost.Appearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.White
        Appearance31.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance31.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance31.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance31.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance31.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me._tabHost.ClientAreaAppearance = Appearance31
        Me._tabHost.Controls.Add(Me._tabSharedControlsPage)
        Me._tabHost.Controls.Add(Me._tabPageMain)
        Me._tabHost.Location = New System.Drawing.Point(4, 4)
        Me._tabHost.Name = "Marco"
        Me._tabHost.SharedControlsPage = Me._tabSharedControlsPage
        Me._tabHost.Size = New System.Drawing.Size(1007, 732)
        Me._tabHost.TabIndex = 182
        Me._tabHost.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowFixed
        Appearance32.FontData.Name = "Arial"
        Appearance32.FontData.SizeInPoints = 9.0!
        UltraTab1.ActiveAppearance = Appearance32
        Appearance33.FontData.BoldAsString = "True"
        Appearance33.FontData.Name = "Arial"
        Appearance33.FontData.SizeInPoints = 9.0!
        Appearance33.ForeColor = System.Drawing.Color.Maroon
        UltraTab1.Appearance = Appearance33
        Appearance34.FontData.BoldAsString = "True"
        Appearance34.FontData.Name = "Arial"
        Appearance34.FontData.SizeInPoints = 9.0!
        UltraTab1.ClientAreaAppearance = Appearance34
        UltraTab1.TabPage = Me._tabPageMain
        UltraTab1.Text = "CONSULTA RESERVAS"
        Me._tabHost.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me._tabHost.TabSize = New System.Drawing.Size(200, 0)
        Me._tabHost.TabStop = False
        Me._tabHost.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        '_tabSharedControlsPage
        '
        Me._tabSharedControlsPage.Location = New System.Drawing.Point(-10000, -10000)
        Me._tabSharedControlsPage.Name = "UltraTabSharedControlsPage1"
        Me._tabSharedControlsPage.Size = New System.Drawing.Size(1003, 706)
        '
        'ReservationsQueryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionBarHeight = 20
        Me.ClientSize = New System.Drawing.Size(1015, 730)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvReservasHosteleriaConsultar"
        Me.ShowInTaskbar = False
        Me.Text = "CONSULTA RESERVAS"
        Me.PanelPpal.ResumeLayout(False)
        Me._tabPageMain.ResumeLayout(False)
        Me._panelActions.ResumeLayout(False)
        Me._panelSearchParams.ResumeLayout(False)
        Me._panelSearchParams.PerformLayout()
        CType(Me._optionSetMealTypeMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me._panelGridHost.ResumeLayout(False)
        CType(Me._gridReservations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._bindingSourceReservations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._dataSetReservationsMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me._panelNameFilter.ResumeLayout(False)
        Me._panelNameFilter.PerformLayout()
        CType(Me._tabHost, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabHost.ResumeLayout(False)
        CType(Me._bindingSourceTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents _panelSearchParams As System.Windows.Forms.Panel
    Friend WithEvents _panelGridHost As System.Windows.Forms.Panel
    Friend WithEvents _buttonExit As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonDateFrom As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelDateFrom As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelDateCaption As System.Windows.Forms.Label
    Friend WithEvents _buttonLoad As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonDeleteReservation As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _panelActions As System.Windows.Forms.Panel
    Friend WithEvents _buttonDeleteReservations As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonFinal As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonHome As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonDown As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonUp As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents _labelTotalReservations As System.Windows.Forms.Label
    Friend WithEvents _touchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents _textFilterName As System.Windows.Forms.TextBox
    Friend WithEvents _labelNameHeader As System.Windows.Forms.Label
    Friend WithEvents _panelNameFilter As System.Windows.Forms.Panel
    Friend WithEvents _bindingSourceTabs As System.Windows.Forms.BindingSource
    Friend WithEvents _tabHost As CapaUtil.TellaNoPestanya
    Friend WithEvents _tabSharedControlsPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents _tabPageMain As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _bindingSourceReservations As System.Windows.Forms.BindingSource
    Friend WithEvents _dataSetReservationsMain As CapaDatos.DsReservasHosteleria
    Friend WithEvents _buttonSalonPicker As CapaUtil.TellaNoBotonClick
    Friend WithEvents _labelSalonValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _labelSalonCaption As System.Windows.Forms.Label
    Friend WithEvents _labelSalonName As System.Windows.Forms.Label
    Friend WithEvents _buttonClearSalon As CapaUtil.TellaNoBotonClick
    Friend WithEvents _optionSetMealTypeMain As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents _buttonViewReservation As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _buttonAssignOrder As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonPrint As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _buttonAvailability As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _gridReservations As CapaUtil.TellaNoGrid
End Class
