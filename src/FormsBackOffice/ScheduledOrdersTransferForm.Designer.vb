<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScheduledOrdersTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SeriesOrdersLabel = New System.Windows.Forms.Label()
        Me.SeriesOrders1Description = New CapaUtil.TellaNoLabelFormat()
        Me.SearchSeriesOrdersButton = New CapaUtil.TellaNoBotonClick()
        Me.OptionPanel = New System.Windows.Forms.Panel()
        Me.WeekdayOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.SeriesOrdersTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.WarehouseDescription = New CapaUtil.TellaNoLabelFormat()
        Me.Series2Description = New CapaUtil.TellaNoLabelFormat()
        Me.BuscarAlmacen = New CapaUtil.TellaNoBotonClick()
        Me.SearchSeriesAlbaranesButton = New CapaUtil.TellaNoBotonClick()
        Me.Almacen = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SeriesAlbaranesTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.AlbaranDateTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SearchAlbaranDateButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FinalClientTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InitialClientTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SearchClient2Button = New CapaUtil.TellaNoBotonClick()
        Me.ClientDescription2 = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SearchClient1Button = New CapaUtil.TellaNoBotonClick()
        Me.ClientDescription1 = New CapaUtil.TellaNoLabelFormat()
        Me.InitialClientLabel = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.OptionPanel.SuspendLayout()
        CType(Me.WeekdayOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesOrdersTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Almacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesAlbaranesTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbaranDateTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalClientTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialClientTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.TransferButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 500)
        Me.PanelPie.Size = New System.Drawing.Size(635, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(635, 569)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.SeriesOrdersLabel)
        Me.Panel1.Controls.Add(Me.SeriesOrders1Description)
        Me.Panel1.Controls.Add(Me.SearchSeriesOrdersButton)
        Me.Panel1.Controls.Add(Me.OptionPanel)
        Me.Panel1.Controls.Add(Me.SeriesOrdersTextBox)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.FinalClientTextBox)
        Me.Panel1.Controls.Add(Me.InitialClientTextBox)
        Me.Panel1.Controls.Add(Me.SearchClient2Button)
        Me.Panel1.Controls.Add(Me.ClientDescription2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.SearchClient1Button)
        Me.Panel1.Controls.Add(Me.ClientDescription1)
        Me.Panel1.Controls.Add(Me.InitialClientLabel)
        Me.Panel1.Location = New System.Drawing.Point(7, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(622, 487)
        Me.Panel1.TabIndex = 22
        '
        'SeriesOrdersLabel
        '
        Me.SeriesOrdersLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesOrdersLabel.Location = New System.Drawing.Point(9, 116)
        Me.SeriesOrdersLabel.Name = "Label6"
        Me.SeriesOrdersLabel.Size = New System.Drawing.Size(119, 22)
        Me.SeriesOrdersLabel.TabIndex = 110
        Me.SeriesOrdersLabel.Text = "Serie Pedidos"
        Me.SeriesOrdersLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SeriesOrders1Description
        '
        Me.SeriesOrders1Description.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesOrders1Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesOrders1Description.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesOrders1Description.Location = New System.Drawing.Point(256, 116)
        Me.SeriesOrders1Description.Name = "DescSerie1"
        Me.SeriesOrders1Description.Size = New System.Drawing.Size(358, 22)
        Me.SeriesOrders1Description.TabIndex = 109
        Me.SeriesOrders1Description.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesOrders1Description.Value = Nothing
        Me.SeriesOrders1Description.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchSeriesOrdersButton
        '
        Me.SearchSeriesOrdersButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchSeriesOrdersButton.CausesValidation = False
        Me.SearchSeriesOrdersButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchSeriesOrdersButton.Location = New System.Drawing.Point(205, 116)
        Me.SearchSeriesOrdersButton.Name = "BuscarSeriePedidos"
        Me.SearchSeriesOrdersButton.Size = New System.Drawing.Size(45, 22)
        Me.SearchSeriesOrdersButton.TabIndex = 108
        Me.SearchSeriesOrdersButton.TabStop = False
        Me.SearchSeriesOrdersButton.Text = ". . ."
        Me.SearchSeriesOrdersButton.UseVisualStyleBackColor = False
        '
        'OptionPanel
        '
        Me.OptionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OptionPanel.Controls.Add(Me.WeekdayOptionSet)
        Me.OptionPanel.Location = New System.Drawing.Point(110, 163)
        Me.OptionPanel.Name = "Panel3"
        Me.OptionPanel.Size = New System.Drawing.Size(402, 121)
        Me.OptionPanel.TabIndex = 112
        '
        'WeekdayOptionSet
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.WeekdayOptionSet.Appearance = Appearance1
        Me.WeekdayOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.WeekdayOptionSet.BloquearEdicion = False
        Me.WeekdayOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.WeekdayOptionSet.ItemAppearance = Appearance9
        Appearance2.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance2
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Lunes"
        Appearance3.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance3
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Martes"
        Appearance4.FontData.SizeInPoints = 9.0!
        ValueListItem3.Appearance = Appearance4
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Miércoles"
        Appearance5.FontData.SizeInPoints = 9.0!
        ValueListItem4.Appearance = Appearance5
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Jueves"
        Appearance6.FontData.SizeInPoints = 9.0!
        ValueListItem5.Appearance = Appearance6
        ValueListItem5.DataValue = 5
        ValueListItem5.DisplayText = "Viernes"
        Appearance7.FontData.SizeInPoints = 9.0!
        ValueListItem6.Appearance = Appearance7
        ValueListItem6.DataValue = 6
        ValueListItem6.DisplayText = "Sábado"
        Appearance10.FontData.SizeInPoints = 9.0!
        ValueListItem7.Appearance = Appearance10
        ValueListItem7.DataValue = 7
        ValueListItem7.DisplayText = "Domingo"
        Appearance11.FontData.SizeInPoints = 9.0!
        ValueListItem8.Appearance = Appearance11
        ValueListItem8.DataValue = 8
        ValueListItem8.DisplayText = "Todos"
        Me.WeekdayOptionSet.Items.Add(ValueListItem1)
        Me.WeekdayOptionSet.Items.Add(ValueListItem2)
        Me.WeekdayOptionSet.Items.Add(ValueListItem3)
        Me.WeekdayOptionSet.Items.Add(ValueListItem4)
        Me.WeekdayOptionSet.Items.Add(ValueListItem5)
        Me.WeekdayOptionSet.Items.Add(ValueListItem6)
        Me.WeekdayOptionSet.Items.Add(ValueListItem7)
        Me.WeekdayOptionSet.Items.Add(ValueListItem8)
        Me.WeekdayOptionSet.ItemSpacingHorizontal = 150
        Me.WeekdayOptionSet.ItemSpacingVertical = 5
        Me.WeekdayOptionSet.Location = New System.Drawing.Point(37, 16)
        Me.WeekdayOptionSet.Name = "Opcion"
        Me.WeekdayOptionSet.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WeekdayOptionSet.Size = New System.Drawing.Size(338, 89)
        Me.WeekdayOptionSet.TabIndex = 111
        Me.WeekdayOptionSet.TextIndentation = 3
        '
        'SeriesOrdersTextBox
        '
        Me.SeriesOrdersTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesOrdersTextBox.Location = New System.Drawing.Point(134, 116)
        Me.SeriesOrdersTextBox.MaxLength = 6
        Me.SeriesOrdersTextBox.Name = "SeriePedidos"
        Me.SeriesOrdersTextBox.Size = New System.Drawing.Size(62, 22)
        Me.SeriesOrdersTextBox.TabIndex = 107
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.WarehouseDescription)
        Me.GroupBox3.Controls.Add(Me.Series2Description)
        Me.GroupBox3.Controls.Add(Me.BuscarAlmacen)
        Me.GroupBox3.Controls.Add(Me.SearchSeriesAlbaranesButton)
        Me.GroupBox3.Controls.Add(Me.Almacen)
        Me.GroupBox3.Controls.Add(Me.SeriesAlbaranesTextBox)
        Me.GroupBox3.Controls.Add(Me.AlbaranDateTextBox)
        Me.GroupBox3.Controls.Add(Me.SearchAlbaranDateButton)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(9, 319)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(602, 159)
        Me.GroupBox3.TabIndex = 102
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Albaranes"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 23)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Código Almacén"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 22)
        Me.Label4.TabIndex = 111
        Me.Label4.Text = "Serie Albaranes"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WarehouseDescription
        '
        Me.WarehouseDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseDescription.Location = New System.Drawing.Point(250, 73)
        Me.WarehouseDescription.Name = "DescAlmacen"
        Me.WarehouseDescription.Size = New System.Drawing.Size(340, 23)
        Me.WarehouseDescription.TabIndex = 115
        Me.WarehouseDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WarehouseDescription.Value = Nothing
        Me.WarehouseDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'Series2Description
        '
        Me.Series2Description.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Series2Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Series2Description.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Series2Description.Location = New System.Drawing.Point(250, 31)
        Me.Series2Description.Name = "DescSerie2"
        Me.Series2Description.Size = New System.Drawing.Size(340, 22)
        Me.Series2Description.TabIndex = 88
        Me.Series2Description.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Series2Description.Value = Nothing
        Me.Series2Description.VerFechaLimite = New Date(CType(0, Long))
        '
        'BuscarAlmacen
        '
        Me.BuscarAlmacen.BackColor = System.Drawing.Color.Transparent
        Me.BuscarAlmacen.CausesValidation = False
        Me.BuscarAlmacen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarAlmacen.Location = New System.Drawing.Point(199, 73)
        Me.BuscarAlmacen.Name = "BuscarAlmacen"
        Me.BuscarAlmacen.Size = New System.Drawing.Size(45, 23)
        Me.BuscarAlmacen.TabIndex = 114
        Me.BuscarAlmacen.TabStop = False
        Me.BuscarAlmacen.Text = ". . ."
        Me.BuscarAlmacen.UseVisualStyleBackColor = False
        '
        'SearchSeriesAlbaranesButton
        '
        Me.SearchSeriesAlbaranesButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchSeriesAlbaranesButton.CausesValidation = False
        Me.SearchSeriesAlbaranesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchSeriesAlbaranesButton.Location = New System.Drawing.Point(199, 31)
        Me.SearchSeriesAlbaranesButton.Name = "BuscarSerieAlbaranes"
        Me.SearchSeriesAlbaranesButton.Size = New System.Drawing.Size(45, 22)
        Me.SearchSeriesAlbaranesButton.TabIndex = 87
        Me.SearchSeriesAlbaranesButton.TabStop = False
        Me.SearchSeriesAlbaranesButton.Text = ". . ."
        Me.SearchSeriesAlbaranesButton.UseVisualStyleBackColor = False
        '
        'Almacen
        '
        Me.Almacen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Almacen.Location = New System.Drawing.Point(131, 73)
        Me.Almacen.MaxLength = 6
        Me.Almacen.Name = "Almacen"
        Me.Almacen.Size = New System.Drawing.Size(62, 22)
        Me.Almacen.TabIndex = 113
        '
        'SeriesAlbaranesTextBox
        '
        Me.SeriesAlbaranesTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesAlbaranesTextBox.Location = New System.Drawing.Point(131, 31)
        Me.SeriesAlbaranesTextBox.MaxLength = 6
        Me.SeriesAlbaranesTextBox.Name = "SerieAlbaranes"
        Me.SeriesAlbaranesTextBox.Size = New System.Drawing.Size(62, 22)
        Me.SeriesAlbaranesTextBox.TabIndex = 27
        '
        'AlbaranDateTextBox
        '
        Me.AlbaranDateTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlbaranDateTextBox.Location = New System.Drawing.Point(131, 112)
        Me.AlbaranDateTextBox.MaxLength = 10
        Me.AlbaranDateTextBox.Name = "FechaAlbaranes"
        Me.AlbaranDateTextBox.Size = New System.Drawing.Size(100, 22)
        Me.AlbaranDateTextBox.TabIndex = 104
        '
        'SearchAlbaranDateButton
        '
        Me.SearchAlbaranDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchAlbaranDateButton.CausesValidation = False
        Me.SearchAlbaranDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchAlbaranDateButton.Location = New System.Drawing.Point(237, 112)
        Me.SearchAlbaranDateButton.Name = "BuscarFechaAlbaran"
        Me.SearchAlbaranDateButton.Size = New System.Drawing.Size(45, 22)
        Me.SearchAlbaranDateButton.TabIndex = 106
        Me.SearchAlbaranDateButton.TabStop = False
        Me.SearchAlbaranDateButton.Text = ". . ."
        Me.SearchAlbaranDateButton.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 22)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Fecha Albaranes"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalClientTextBox
        '
        Me.FinalClientTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientTextBox.Location = New System.Drawing.Point(134, 67)
        Me.FinalClientTextBox.MaxLength = 6
        Me.FinalClientTextBox.Name = "ClienteFinal"
        Me.FinalClientTextBox.Size = New System.Drawing.Size(62, 22)
        Me.FinalClientTextBox.TabIndex = 26
        '
        'InitialClientTextBox
        '
        Me.InitialClientTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientTextBox.Location = New System.Drawing.Point(134, 28)
        Me.InitialClientTextBox.MaxLength = 6
        Me.InitialClientTextBox.Name = "ClienteInicial"
        Me.InitialClientTextBox.Size = New System.Drawing.Size(62, 22)
        Me.InitialClientTextBox.TabIndex = 100
        '
        'SearchClient2Button
        '
        Me.SearchClient2Button.BackColor = System.Drawing.Color.Transparent
        Me.SearchClient2Button.CausesValidation = False
        Me.SearchClient2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchClient2Button.Location = New System.Drawing.Point(205, 67)
        Me.SearchClient2Button.Name = "BuscarCliente2"
        Me.SearchClient2Button.Size = New System.Drawing.Size(45, 22)
        Me.SearchClient2Button.TabIndex = 85
        Me.SearchClient2Button.TabStop = False
        Me.SearchClient2Button.Text = ". . ."
        Me.SearchClient2Button.UseVisualStyleBackColor = False
        '
        'ClientDescription2
        '
        Me.ClientDescription2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientDescription2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientDescription2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientDescription2.Location = New System.Drawing.Point(256, 67)
        Me.ClientDescription2.Name = "DescCliente2"
        Me.ClientDescription2.Size = New System.Drawing.Size(358, 22)
        Me.ClientDescription2.TabIndex = 84
        Me.ClientDescription2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClientDescription2.Value = Nothing
        Me.ClientDescription2.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 22)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "Cliente Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchClient1Button
        '
        Me.SearchClient1Button.BackColor = System.Drawing.Color.Transparent
        Me.SearchClient1Button.CausesValidation = False
        Me.SearchClient1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchClient1Button.Location = New System.Drawing.Point(205, 28)
        Me.SearchClient1Button.Name = "BuscarCliente1"
        Me.SearchClient1Button.Size = New System.Drawing.Size(45, 22)
        Me.SearchClient1Button.TabIndex = 82
        Me.SearchClient1Button.TabStop = False
        Me.SearchClient1Button.Text = ". . ."
        Me.SearchClient1Button.UseVisualStyleBackColor = False
        '
        'ClientDescription1
        '
        Me.ClientDescription1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientDescription1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientDescription1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientDescription1.Location = New System.Drawing.Point(256, 28)
        Me.ClientDescription1.Name = "DescCliente1"
        Me.ClientDescription1.Size = New System.Drawing.Size(358, 22)
        Me.ClientDescription1.TabIndex = 81
        Me.ClientDescription1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClientDescription1.Value = Nothing
        Me.ClientDescription1.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialClientLabel
        '
        Me.InitialClientLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientLabel.Location = New System.Drawing.Point(9, 28)
        Me.InitialClientLabel.Name = "Label7"
        Me.InitialClientLabel.Size = New System.Drawing.Size(107, 22)
        Me.InitialClientLabel.TabIndex = 80
        Me.InitialClientLabel.Text = "Cliente Inicial"
        Me.InitialClientLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance8
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(22, 14)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance8
        Me.ExitButton.Size = New System.Drawing.Size(116, 38)
        Me.ExitButton.TabIndex = 95
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'TransferButton
        '
        Me.TransferButton.Appearance = Appearance13
        Me.TransferButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferButton.ConHover = True
        Me.TransferButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.TransferButton.Image = Nothing
        Me.TransferButton.Location = New System.Drawing.Point(498, 14)
        Me.TransferButton.Name = "Traspasar"
        Me.TransferButton.PressedAppearance = Appearance13
        Me.TransferButton.Size = New System.Drawing.Size(117, 38)
        Me.TransferButton.TabIndex = 96
        Me.TransferButton.Text = "Traspasar"
        Me.TransferButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FormTraspasoPedidosProgramados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CaptionButtonColor = System.Drawing.Color.Transparent
        Me.CaptionButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(635, 569)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTraspasoPedidosProgramados"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASO PEDIDOS PROGRAMADOS A ALBARANES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.OptionPanel.ResumeLayout(False)
        CType(Me.WeekdayOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesOrdersTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Almacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesAlbaranesTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbaranDateTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalClientTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialClientTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SearchClient2Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClientDescription2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SearchClient1Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClientDescription1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialClientLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinalClientTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InitialClientTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents SeriesAlbaranesTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SearchSeriesAlbaranesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchAlbaranDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Series2Description As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SeriesOrdersLabel As System.Windows.Forms.Label
    Friend WithEvents SeriesOrders1Description As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SearchSeriesOrdersButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SeriesOrdersTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AlbaranDateTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WeekdayOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents OptionPanel As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents WarehouseDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BuscarAlmacen As CapaUtil.TellaNoBotonClick
    Friend WithEvents Almacen As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
