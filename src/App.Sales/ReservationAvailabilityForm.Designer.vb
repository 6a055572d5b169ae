<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservationAvailabilityForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SummaryPanel = New System.Windows.Forms.Panel()
        Me.MealOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.RoomButton = New CapaUtil.TellaNoBotonClick()
        Me.DateButton = New CapaUtil.TellaNoBotonClick()
        Me.DateValue = New CapaUtil.TellaNoLabelFormat()
        Me.AvailableTotalValue = New CapaUtil.TellaNoLabelFormat()
        Me.ReservedTotalValue = New CapaUtil.TellaNoLabelFormat()
        Me.ExistingTotalValue = New CapaUtil.TellaNoLabelFormat()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.AvailableLabel = New System.Windows.Forms.Label()
        Me.AvailableTable8Value = New CapaUtil.TellaNoLabelFormat()
        Me.AvailableTable10Value = New CapaUtil.TellaNoLabelFormat()
        Me.AvailableTable6Value = New CapaUtil.TellaNoLabelFormat()
        Me.AvailableTable5Value = New CapaUtil.TellaNoLabelFormat()
        Me.AvailableTable4Value = New CapaUtil.TellaNoLabelFormat()
        Me.AvailableTable2Value = New CapaUtil.TellaNoLabelFormat()
        Me.ReservedLabel = New System.Windows.Forms.Label()
        Me.ReservedTable8Value = New CapaUtil.TellaNoLabelFormat()
        Me.ReservedTable10Value = New CapaUtil.TellaNoLabelFormat()
        Me.ReservedTable6Value = New CapaUtil.TellaNoLabelFormat()
        Me.ReservedTable5Value = New CapaUtil.TellaNoLabelFormat()
        Me.ReservedTable4Value = New CapaUtil.TellaNoLabelFormat()
        Me.ReservedTable2Value = New CapaUtil.TellaNoLabelFormat()
        Me.ExistingLabel = New System.Windows.Forms.Label()
        Me.ExistingTable8Value = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ExistingTable10Value = New CapaUtil.TellaNoLabelFormat()
        Me.Tables10Label = New System.Windows.Forms.Label()
        Me.ExistingTable6Value = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ExistingTable5Value = New CapaUtil.TellaNoLabelFormat()
        Me.Tables5Label = New System.Windows.Forms.Label()
        Me.ExistingTable4Value = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ExistingTable2Value = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RoomCaptionLabel = New System.Windows.Forms.Label()
        Me.RoomValueLabel = New System.Windows.Forms.Label()
        Me.TimePanel = New System.Windows.Forms.Panel()
        Me.TimeButton = New CapaUtil.TellaNoBotonClick()
        Me.TimeValue = New CapaUtil.TellaNoLabelFormat()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.SlotGrid = New CapaUtil.TellaNoGrid()
        Me.SlotsPanel = New System.Windows.Forms.Panel()
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SummaryPanel.SuspendLayout()
        CType(Me.MealOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TimePanel.SuspendLayout()
        CType(Me.SlotGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SlotsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 342)
        Me.PanelPie.Size = New System.Drawing.Size(942, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.SlotsPanel)
        Me.PanelPpal.Controls.Add(Me.TimePanel)
        Me.PanelPpal.Controls.Add(Me.SummaryPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(942, 411)
        Me.PanelPpal.Controls.SetChildIndex(Me.SummaryPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TimePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SlotsPanel, 0)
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
        Me.ExitButton.Location = New System.Drawing.Point(725, 14)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(144, 35)
        Me.ExitButton.TabIndex = 55
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'SummaryPanel
        '
        Me.SummaryPanel.BackColor = System.Drawing.Color.White
        Me.SummaryPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SummaryPanel.Controls.Add(Me.MealOptionSet)
        Me.SummaryPanel.Controls.Add(Me.RoomButton)
        Me.SummaryPanel.Controls.Add(Me.DateButton)
        Me.SummaryPanel.Controls.Add(Me.DateValue)
        Me.SummaryPanel.Controls.Add(Me.AvailableTotalValue)
        Me.SummaryPanel.Controls.Add(Me.ReservedTotalValue)
        Me.SummaryPanel.Controls.Add(Me.ExistingTotalValue)
        Me.SummaryPanel.Controls.Add(Me.TotalLabel)
        Me.SummaryPanel.Controls.Add(Me.DateLabel)
        Me.SummaryPanel.Controls.Add(Me.AvailableLabel)
        Me.SummaryPanel.Controls.Add(Me.AvailableTable8Value)
        Me.SummaryPanel.Controls.Add(Me.AvailableTable10Value)
        Me.SummaryPanel.Controls.Add(Me.AvailableTable6Value)
        Me.SummaryPanel.Controls.Add(Me.AvailableTable5Value)
        Me.SummaryPanel.Controls.Add(Me.AvailableTable4Value)
        Me.SummaryPanel.Controls.Add(Me.AvailableTable2Value)
        Me.SummaryPanel.Controls.Add(Me.ReservedLabel)
        Me.SummaryPanel.Controls.Add(Me.ReservedTable8Value)
        Me.SummaryPanel.Controls.Add(Me.ReservedTable10Value)
        Me.SummaryPanel.Controls.Add(Me.ReservedTable6Value)
        Me.SummaryPanel.Controls.Add(Me.ReservedTable5Value)
        Me.SummaryPanel.Controls.Add(Me.ReservedTable4Value)
        Me.SummaryPanel.Controls.Add(Me.ReservedTable2Value)
        Me.SummaryPanel.Controls.Add(Me.ExistingLabel)
        Me.SummaryPanel.Controls.Add(Me.ExistingTable8Value)
        Me.SummaryPanel.Controls.Add(Me.Label8)
        Me.SummaryPanel.Controls.Add(Me.ExistingTable10Value)
        Me.SummaryPanel.Controls.Add(Me.Tables10Label)
        Me.SummaryPanel.Controls.Add(Me.ExistingTable6Value)
        Me.SummaryPanel.Controls.Add(Me.Label6)
        Me.SummaryPanel.Controls.Add(Me.ExistingTable5Value)
        Me.SummaryPanel.Controls.Add(Me.Tables5Label)
        Me.SummaryPanel.Controls.Add(Me.ExistingTable4Value)
        Me.SummaryPanel.Controls.Add(Me.Label3)
        Me.SummaryPanel.Controls.Add(Me.ExistingTable2Value)
        Me.SummaryPanel.Controls.Add(Me.Label2)
        Me.SummaryPanel.Controls.Add(Me.RoomCaptionLabel)
        Me.SummaryPanel.Controls.Add(Me.RoomValueLabel)
        Me.SummaryPanel.Location = New System.Drawing.Point(6, 77)
        Me.SummaryPanel.Name = "Panel1"
        Me.SummaryPanel.Size = New System.Drawing.Size(725, 254)
        Me.SummaryPanel.TabIndex = 58
        '
        'MealOptionSet
        '
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.MealOptionSet.Appearance = Appearance3
        Me.MealOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.MealOptionSet.ItemAppearance = Appearance1
        Appearance11.FontData.SizeInPoints = 14.0!
        ValueListItem1.Appearance = Appearance11
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Comida"
        Appearance4.FontData.SizeInPoints = 14.0!
        ValueListItem2.Appearance = Appearance4
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Cena"
        Me.MealOptionSet.Items.Add(ValueListItem1)
        Me.MealOptionSet.Items.Add(ValueListItem2)
        Me.MealOptionSet.ItemSpacingHorizontal = 70
        Me.MealOptionSet.Location = New System.Drawing.Point(544, 4)
        Me.MealOptionSet.Name = "ComidaCena"
        Me.MealOptionSet.Size = New System.Drawing.Size(105, 50)
        Me.MealOptionSet.TabIndex = 198
        Me.MealOptionSet.ValueMember = "1"
        '
        'RoomButton
        '
        Me.RoomButton.BackColor = System.Drawing.Color.Transparent
        Me.RoomButton.CausesValidation = False
        Me.RoomButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomButton.Location = New System.Drawing.Point(655, 56)
        Me.RoomButton.Name = "BtnSalon"
        Me.RoomButton.Size = New System.Drawing.Size(53, 24)
        Me.RoomButton.TabIndex = 170
        Me.RoomButton.TabStop = False
        Me.RoomButton.Text = ". . ."
        Me.RoomButton.UseVisualStyleBackColor = False
        '
        'DateButton
        '
        Me.DateButton.BackColor = System.Drawing.Color.Transparent
        Me.DateButton.CausesValidation = False
        Me.DateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateButton.Location = New System.Drawing.Point(307, 21)
        Me.DateButton.Name = "BtnFecha"
        Me.DateButton.Size = New System.Drawing.Size(53, 24)
        Me.DateButton.TabIndex = 169
        Me.DateButton.TabStop = False
        Me.DateButton.Text = ". . ."
        Me.DateButton.UseVisualStyleBackColor = False
        '
        'DateValue
        '
        Me.DateValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DateValue.Location = New System.Drawing.Point(199, 22)
        Me.DateValue.Name = "LblFecha"
        Me.DateValue.Size = New System.Drawing.Size(102, 22)
        Me.DateValue.TabIndex = 153
        Me.DateValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DateValue.Value = Nothing
        Me.DateValue.VerCeros = False
        Me.DateValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'AvailableTotalValue
        '
        Me.AvailableTotalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AvailableTotalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvailableTotalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AvailableTotalValue.ForeColor = System.Drawing.Color.Maroon
        Me.AvailableTotalValue.Location = New System.Drawing.Point(626, 195)
        Me.AvailableTotalValue.Name = "Disponibles_Total"
        Me.AvailableTotalValue.Size = New System.Drawing.Size(82, 22)
        Me.AvailableTotalValue.TabIndex = 152
        Me.AvailableTotalValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AvailableTotalValue.Value = Nothing
        Me.AvailableTotalValue.VerCeros = False
        Me.AvailableTotalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'ReservedTotalValue
        '
        Me.ReservedTotalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReservedTotalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReservedTotalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReservedTotalValue.ForeColor = System.Drawing.Color.Maroon
        Me.ReservedTotalValue.Location = New System.Drawing.Point(626, 167)
        Me.ReservedTotalValue.Name = "Reservadas_Total"
        Me.ReservedTotalValue.Size = New System.Drawing.Size(82, 22)
        Me.ReservedTotalValue.TabIndex = 151
        Me.ReservedTotalValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ReservedTotalValue.Value = Nothing
        Me.ReservedTotalValue.VerCeros = False
        Me.ReservedTotalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'ExistingTotalValue
        '
        Me.ExistingTotalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExistingTotalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExistingTotalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ExistingTotalValue.ForeColor = System.Drawing.Color.Maroon
        Me.ExistingTotalValue.Location = New System.Drawing.Point(626, 140)
        Me.ExistingTotalValue.Name = "Existentes_Total"
        Me.ExistingTotalValue.Size = New System.Drawing.Size(82, 22)
        Me.ExistingTotalValue.TabIndex = 150
        Me.ExistingTotalValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExistingTotalValue.Value = Nothing
        Me.ExistingTotalValue.VerCeros = False
        Me.ExistingTotalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.ForeColor = System.Drawing.Color.Black
        Me.TotalLabel.Location = New System.Drawing.Point(626, 111)
        Me.TotalLabel.Name = "Label11"
        Me.TotalLabel.Size = New System.Drawing.Size(82, 22)
        Me.TotalLabel.TabIndex = 149
        Me.TotalLabel.Text = "Total"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateLabel
        '
        Me.DateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(98, 22)
        Me.DateLabel.Name = "Label1"
        Me.DateLabel.Size = New System.Drawing.Size(95, 22)
        Me.DateLabel.TabIndex = 148
        Me.DateLabel.Text = "Fecha"
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AvailableLabel
        '
        Me.AvailableLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvailableLabel.ForeColor = System.Drawing.Color.Black
        Me.AvailableLabel.Location = New System.Drawing.Point(12, 194)
        Me.AvailableLabel.Name = "Label10"
        Me.AvailableLabel.Size = New System.Drawing.Size(83, 23)
        Me.AvailableLabel.TabIndex = 144
        Me.AvailableLabel.Text = "Disponibles"
        Me.AvailableLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AvailableTable8Value
        '
        Me.AvailableTable8Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AvailableTable8Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvailableTable8Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AvailableTable8Value.ForeColor = System.Drawing.Color.Maroon
        Me.AvailableTable8Value.Location = New System.Drawing.Point(450, 195)
        Me.AvailableTable8Value.Name = "Disponible_Mesa8"
        Me.AvailableTable8Value.Size = New System.Drawing.Size(82, 22)
        Me.AvailableTable8Value.TabIndex = 143
        Me.AvailableTable8Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AvailableTable8Value.Value = Nothing
        Me.AvailableTable8Value.VerCeros = False
        Me.AvailableTable8Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'AvailableTable10Value
        '
        Me.AvailableTable10Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AvailableTable10Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvailableTable10Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AvailableTable10Value.ForeColor = System.Drawing.Color.Maroon
        Me.AvailableTable10Value.Location = New System.Drawing.Point(538, 195)
        Me.AvailableTable10Value.Name = "Disponible_Mesa10"
        Me.AvailableTable10Value.Size = New System.Drawing.Size(82, 22)
        Me.AvailableTable10Value.TabIndex = 142
        Me.AvailableTable10Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AvailableTable10Value.Value = Nothing
        Me.AvailableTable10Value.VerCeros = False
        Me.AvailableTable10Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'AvailableTable6Value
        '
        Me.AvailableTable6Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AvailableTable6Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvailableTable6Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AvailableTable6Value.ForeColor = System.Drawing.Color.Maroon
        Me.AvailableTable6Value.Location = New System.Drawing.Point(362, 195)
        Me.AvailableTable6Value.Name = "Disponible_Mesa6"
        Me.AvailableTable6Value.Size = New System.Drawing.Size(82, 22)
        Me.AvailableTable6Value.TabIndex = 141
        Me.AvailableTable6Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AvailableTable6Value.Value = Nothing
        Me.AvailableTable6Value.VerCeros = False
        Me.AvailableTable6Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'AvailableTable5Value
        '
        Me.AvailableTable5Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AvailableTable5Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvailableTable5Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AvailableTable5Value.ForeColor = System.Drawing.Color.Maroon
        Me.AvailableTable5Value.Location = New System.Drawing.Point(274, 195)
        Me.AvailableTable5Value.Name = "Disponible_Mesa5"
        Me.AvailableTable5Value.Size = New System.Drawing.Size(82, 22)
        Me.AvailableTable5Value.TabIndex = 140
        Me.AvailableTable5Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AvailableTable5Value.Value = Nothing
        Me.AvailableTable5Value.VerCeros = False
        Me.AvailableTable5Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'AvailableTable4Value
        '
        Me.AvailableTable4Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AvailableTable4Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvailableTable4Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AvailableTable4Value.ForeColor = System.Drawing.Color.Maroon
        Me.AvailableTable4Value.Location = New System.Drawing.Point(186, 195)
        Me.AvailableTable4Value.Name = "Disponible_Mesa4"
        Me.AvailableTable4Value.Size = New System.Drawing.Size(82, 22)
        Me.AvailableTable4Value.TabIndex = 139
        Me.AvailableTable4Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AvailableTable4Value.Value = Nothing
        Me.AvailableTable4Value.VerCeros = False
        Me.AvailableTable4Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'AvailableTable2Value
        '
        Me.AvailableTable2Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AvailableTable2Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvailableTable2Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AvailableTable2Value.ForeColor = System.Drawing.Color.Maroon
        Me.AvailableTable2Value.Location = New System.Drawing.Point(98, 195)
        Me.AvailableTable2Value.Name = "Disponible_Mesa2"
        Me.AvailableTable2Value.Size = New System.Drawing.Size(82, 22)
        Me.AvailableTable2Value.TabIndex = 138
        Me.AvailableTable2Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AvailableTable2Value.Value = Nothing
        Me.AvailableTable2Value.VerCeros = False
        Me.AvailableTable2Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'ReservedLabel
        '
        Me.ReservedLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReservedLabel.ForeColor = System.Drawing.Color.Black
        Me.ReservedLabel.Location = New System.Drawing.Point(12, 166)
        Me.ReservedLabel.Name = "Label9"
        Me.ReservedLabel.Size = New System.Drawing.Size(83, 23)
        Me.ReservedLabel.TabIndex = 137
        Me.ReservedLabel.Text = "Reservadas"
        Me.ReservedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReservedTable8Value
        '
        Me.ReservedTable8Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReservedTable8Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReservedTable8Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReservedTable8Value.Location = New System.Drawing.Point(450, 167)
        Me.ReservedTable8Value.Name = "Reservadas_Mesa8"
        Me.ReservedTable8Value.Size = New System.Drawing.Size(82, 22)
        Me.ReservedTable8Value.TabIndex = 136
        Me.ReservedTable8Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ReservedTable8Value.Value = Nothing
        Me.ReservedTable8Value.VerCeros = False
        Me.ReservedTable8Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'ReservedTable10Value
        '
        Me.ReservedTable10Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReservedTable10Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReservedTable10Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReservedTable10Value.Location = New System.Drawing.Point(538, 167)
        Me.ReservedTable10Value.Name = "Reservadas_Mesa10"
        Me.ReservedTable10Value.Size = New System.Drawing.Size(82, 22)
        Me.ReservedTable10Value.TabIndex = 135
        Me.ReservedTable10Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ReservedTable10Value.Value = Nothing
        Me.ReservedTable10Value.VerCeros = False
        Me.ReservedTable10Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'ReservedTable6Value
        '
        Me.ReservedTable6Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReservedTable6Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReservedTable6Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReservedTable6Value.Location = New System.Drawing.Point(362, 167)
        Me.ReservedTable6Value.Name = "Reservadas_Mesa6"
        Me.ReservedTable6Value.Size = New System.Drawing.Size(82, 22)
        Me.ReservedTable6Value.TabIndex = 134
        Me.ReservedTable6Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ReservedTable6Value.Value = Nothing
        Me.ReservedTable6Value.VerCeros = False
        Me.ReservedTable6Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'ReservedTable5Value
        '
        Me.ReservedTable5Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReservedTable5Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReservedTable5Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReservedTable5Value.Location = New System.Drawing.Point(274, 167)
        Me.ReservedTable5Value.Name = "Reservadas_Mesa5"
        Me.ReservedTable5Value.Size = New System.Drawing.Size(82, 22)
        Me.ReservedTable5Value.TabIndex = 133
        Me.ReservedTable5Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ReservedTable5Value.Value = Nothing
        Me.ReservedTable5Value.VerCeros = False
        Me.ReservedTable5Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'ReservedTable4Value
        '
        Me.ReservedTable4Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReservedTable4Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReservedTable4Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReservedTable4Value.Location = New System.Drawing.Point(186, 167)
        Me.ReservedTable4Value.Name = "Reservadas_Mesa4"
        Me.ReservedTable4Value.Size = New System.Drawing.Size(82, 22)
        Me.ReservedTable4Value.TabIndex = 132
        Me.ReservedTable4Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ReservedTable4Value.Value = Nothing
        Me.ReservedTable4Value.VerCeros = False
        Me.ReservedTable4Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'ReservedTable2Value
        '
        Me.ReservedTable2Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReservedTable2Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReservedTable2Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReservedTable2Value.Location = New System.Drawing.Point(98, 167)
        Me.ReservedTable2Value.Name = "Reservadas_Mesa2"
        Me.ReservedTable2Value.Size = New System.Drawing.Size(82, 22)
        Me.ReservedTable2Value.TabIndex = 131
        Me.ReservedTable2Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ReservedTable2Value.Value = Nothing
        Me.ReservedTable2Value.VerCeros = False
        Me.ReservedTable2Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'ExistingLabel
        '
        Me.ExistingLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExistingLabel.ForeColor = System.Drawing.Color.Black
        Me.ExistingLabel.Location = New System.Drawing.Point(12, 139)
        Me.ExistingLabel.Name = "Label14"
        Me.ExistingLabel.Size = New System.Drawing.Size(83, 23)
        Me.ExistingLabel.TabIndex = 130
        Me.ExistingLabel.Text = "Existentes"
        Me.ExistingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExistingTable8Value
        '
        Me.ExistingTable8Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExistingTable8Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExistingTable8Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ExistingTable8Value.Location = New System.Drawing.Point(450, 140)
        Me.ExistingTable8Value.Name = "Existentes_Mesa8"
        Me.ExistingTable8Value.Size = New System.Drawing.Size(82, 22)
        Me.ExistingTable8Value.TabIndex = 52
        Me.ExistingTable8Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExistingTable8Value.Value = Nothing
        Me.ExistingTable8Value.VerCeros = False
        Me.ExistingTable8Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(450, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 22)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "Mesas de 8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExistingTable10Value
        '
        Me.ExistingTable10Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExistingTable10Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExistingTable10Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ExistingTable10Value.Location = New System.Drawing.Point(538, 140)
        Me.ExistingTable10Value.Name = "Existentes_Mesa10"
        Me.ExistingTable10Value.Size = New System.Drawing.Size(82, 22)
        Me.ExistingTable10Value.TabIndex = 50
        Me.ExistingTable10Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExistingTable10Value.Value = Nothing
        Me.ExistingTable10Value.VerCeros = False
        Me.ExistingTable10Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'Tables10Label
        '
        Me.Tables10Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables10Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables10Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables10Label.ForeColor = System.Drawing.Color.Black
        Me.Tables10Label.Location = New System.Drawing.Point(538, 111)
        Me.Tables10Label.Name = "Label7"
        Me.Tables10Label.Size = New System.Drawing.Size(82, 22)
        Me.Tables10Label.TabIndex = 49
        Me.Tables10Label.Text = "Mesas de 10"
        Me.Tables10Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExistingTable6Value
        '
        Me.ExistingTable6Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExistingTable6Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExistingTable6Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ExistingTable6Value.Location = New System.Drawing.Point(362, 140)
        Me.ExistingTable6Value.Name = "Existentes_Mesa6"
        Me.ExistingTable6Value.Size = New System.Drawing.Size(82, 22)
        Me.ExistingTable6Value.TabIndex = 48
        Me.ExistingTable6Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExistingTable6Value.Value = Nothing
        Me.ExistingTable6Value.VerCeros = False
        Me.ExistingTable6Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(362, 111)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 22)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "Mesas de 6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExistingTable5Value
        '
        Me.ExistingTable5Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExistingTable5Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExistingTable5Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ExistingTable5Value.Location = New System.Drawing.Point(274, 140)
        Me.ExistingTable5Value.Name = "Existentes_Mesa5"
        Me.ExistingTable5Value.Size = New System.Drawing.Size(82, 22)
        Me.ExistingTable5Value.TabIndex = 46
        Me.ExistingTable5Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExistingTable5Value.Value = Nothing
        Me.ExistingTable5Value.VerCeros = False
        Me.ExistingTable5Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'Tables5Label
        '
        Me.Tables5Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tables5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tables5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tables5Label.ForeColor = System.Drawing.Color.Black
        Me.Tables5Label.Location = New System.Drawing.Point(274, 111)
        Me.Tables5Label.Name = "Label5"
        Me.Tables5Label.Size = New System.Drawing.Size(82, 22)
        Me.Tables5Label.TabIndex = 45
        Me.Tables5Label.Text = "Mesas de 5"
        Me.Tables5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExistingTable4Value
        '
        Me.ExistingTable4Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExistingTable4Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExistingTable4Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ExistingTable4Value.Location = New System.Drawing.Point(186, 140)
        Me.ExistingTable4Value.Name = "Existentes_Mesa4"
        Me.ExistingTable4Value.Size = New System.Drawing.Size(82, 22)
        Me.ExistingTable4Value.TabIndex = 44
        Me.ExistingTable4Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExistingTable4Value.Value = Nothing
        Me.ExistingTable4Value.VerCeros = False
        Me.ExistingTable4Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(186, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 22)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Mesas de 4"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExistingTable2Value
        '
        Me.ExistingTable2Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExistingTable2Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExistingTable2Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ExistingTable2Value.Location = New System.Drawing.Point(98, 140)
        Me.ExistingTable2Value.Name = "Existentes_Mesa2"
        Me.ExistingTable2Value.Size = New System.Drawing.Size(82, 22)
        Me.ExistingTable2Value.TabIndex = 42
        Me.ExistingTable2Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExistingTable2Value.Value = Nothing
        Me.ExistingTable2Value.VerCeros = False
        Me.ExistingTable2Value.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(98, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 22)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Mesas de 2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RoomCaptionLabel
        '
        Me.RoomCaptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RoomCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoomCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomCaptionLabel.Location = New System.Drawing.Point(98, 57)
        Me.RoomCaptionLabel.Name = "Label15"
        Me.RoomCaptionLabel.Size = New System.Drawing.Size(95, 22)
        Me.RoomCaptionLabel.TabIndex = 28
        Me.RoomCaptionLabel.Text = "Salón"
        Me.RoomCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RoomValueLabel
        '
        Me.RoomValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RoomValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoomValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomValueLabel.Location = New System.Drawing.Point(199, 57)
        Me.RoomValueLabel.Name = "LblSalon"
        Me.RoomValueLabel.Size = New System.Drawing.Size(450, 22)
        Me.RoomValueLabel.TabIndex = 12
        Me.RoomValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TimePanel
        '
        Me.TimePanel.BackColor = System.Drawing.Color.White
        Me.TimePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimePanel.Controls.Add(Me.TimeButton)
        Me.TimePanel.Controls.Add(Me.TimeValue)
        Me.TimePanel.Controls.Add(Me.TimeLabel)
        Me.TimePanel.Location = New System.Drawing.Point(6, 5)
        Me.TimePanel.Name = "Panel2"
        Me.TimePanel.Size = New System.Drawing.Size(725, 68)
        Me.TimePanel.TabIndex = 59
        '
        'TimeButton
        '
        Me.TimeButton.BackColor = System.Drawing.Color.Transparent
        Me.TimeButton.CausesValidation = False
        Me.TimeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeButton.Location = New System.Drawing.Point(199, 22)
        Me.TimeButton.Name = "BtnHoraReserva"
        Me.TimeButton.Size = New System.Drawing.Size(53, 26)
        Me.TimeButton.TabIndex = 168
        Me.TimeButton.TabStop = False
        Me.TimeButton.Text = ". . ."
        Me.TimeButton.UseVisualStyleBackColor = False
        '
        'TimeValue
        '
        Me.TimeValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TimeValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeValue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeValue.Location = New System.Drawing.Point(98, 22)
        Me.TimeValue.Name = "Hora"
        Me.TimeValue.Size = New System.Drawing.Size(95, 27)
        Me.TimeValue.TabIndex = 166
        Me.TimeValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TimeValue.Value = Nothing
        Me.TimeValue.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloHoraMin
        Me.TimeValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'TimeLabel
        '
        Me.TimeLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLabel.Location = New System.Drawing.Point(21, 24)
        Me.TimeLabel.Name = "Label12"
        Me.TimeLabel.Size = New System.Drawing.Size(58, 23)
        Me.TimeLabel.TabIndex = 167
        Me.TimeLabel.Text = "Hora"
        Me.TimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SlotGrid
        '
        Me.SlotGrid.ArribaAbajo = False
        Me.SlotGrid.AsignarLayoutEdicion = False
        Me.SlotGrid.AsignarLayoutLectura = False
        Me.SlotGrid.BloquearEdicion = False
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SlotGrid.DisplayLayout.Appearance = Appearance8
        Me.SlotGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SlotGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.SlotGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.SlotGrid.DisplayLayout.InterBandSpacing = 0
        Me.SlotGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.SlotGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.SlotGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.SlotGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.SlotGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.SlotGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.SlotGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.SlotGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.SlotGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.SlotGrid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "False"
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SlotGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.SlotGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance12.FontData.Name = "Arial"
        Appearance12.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SlotGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.FontData.Name = "Arial"
        Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SlotGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Me.SlotGrid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.SlotGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.SlotGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.SlotGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.SlotGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.SlotGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.SlotGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.SlotGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Default
        Me.SlotGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.SlotGrid.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotGrid.Location = New System.Drawing.Point(3, 5)
        Me.SlotGrid.Name = "GridLista"
        Me.SlotGrid.Size = New System.Drawing.Size(138, 316)
        Me.SlotGrid.TabIndex = 510
        '
        'SlotsPanel
        '
        Me.SlotsPanel.BackColor = System.Drawing.Color.White
        Me.SlotsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlotsPanel.Controls.Add(Me.EndButton)
        Me.SlotsPanel.Controls.Add(Me.DownButton)
        Me.SlotsPanel.Controls.Add(Me.UpButton)
        Me.SlotsPanel.Controls.Add(Me.HomeButton)
        Me.SlotsPanel.Controls.Add(Me.SlotGrid)
        Me.SlotsPanel.Location = New System.Drawing.Point(737, 5)
        Me.SlotsPanel.Name = "PanelHoras"
        Me.SlotsPanel.Size = New System.Drawing.Size(200, 326)
        Me.SlotsPanel.TabIndex = 511
        '
        'EndButton
        '
        Me.EndButton.Appearance = Appearance7
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(146, 276)
        Me.EndButton.Name = "BtnFin"
        Me.EndButton.PressedAppearance = Appearance7
        Me.EndButton.Size = New System.Drawing.Size(43, 43)
        Me.EndButton.TabIndex = 514
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'DownButton
        '
        Me.DownButton.Appearance = Appearance9
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(146, 224)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Appearance9
        Me.DownButton.Size = New System.Drawing.Size(43, 43)
        Me.DownButton.TabIndex = 513
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'UpButton
        '
        Me.UpButton.Appearance = Appearance10
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(147, 55)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Appearance10
        Me.UpButton.Size = New System.Drawing.Size(43, 43)
        Me.UpButton.TabIndex = 512
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'HomeButton
        '
        Me.HomeButton.Appearance = Appearance13
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(147, 5)
        Me.HomeButton.Name = "BtnInicio"
        Me.HomeButton.PressedAppearance = Appearance13
        Me.HomeButton.Size = New System.Drawing.Size(43, 43)
        Me.HomeButton.TabIndex = 511
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'ReservationAvailabilityForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(942, 411)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormTpvDisponibilidadReservas"
        Me.ShowInTaskbar = False
        Me.Text = "CONSULTA DISPONIBILIDAD"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.SummaryPanel.ResumeLayout(False)
        CType(Me.MealOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TimePanel.ResumeLayout(False)
        CType(Me.SlotGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SlotsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SummaryPanel As System.Windows.Forms.Panel
    Friend WithEvents RoomValueLabel As System.Windows.Forms.Label
    Friend WithEvents RoomCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ExistingTable8Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ExistingTable10Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Tables10Label As System.Windows.Forms.Label
    Friend WithEvents ExistingTable6Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ExistingTable5Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Tables5Label As System.Windows.Forms.Label
    Friend WithEvents ExistingTable4Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ExistingTable2Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ExistingLabel As System.Windows.Forms.Label
    Friend WithEvents AvailableLabel As System.Windows.Forms.Label
    Friend WithEvents AvailableTable8Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AvailableTable10Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AvailableTable6Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AvailableTable5Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AvailableTable4Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AvailableTable2Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReservedLabel As System.Windows.Forms.Label
    Friend WithEvents ReservedTable8Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReservedTable10Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReservedTable6Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReservedTable5Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReservedTable4Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReservedTable2Value As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AvailableTotalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReservedTotalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ExistingTotalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TimePanel As System.Windows.Forms.Panel
    Friend WithEvents TimeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TimeValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents SlotsPanel As System.Windows.Forms.Panel
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RoomButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MealOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents SlotGrid As CapaUtil.TellaNoGrid
End Class
