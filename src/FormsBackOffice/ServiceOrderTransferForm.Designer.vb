<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ServiceOrderTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SeriesLabel = New System.Windows.Forms.Label()
        Me.SeriesDescLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SeriesSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.OrderTypePanel = New System.Windows.Forms.Panel()
        Me.OrderTypeOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.SeriesTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ReasonDescLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ReasonSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Motivo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TargetWarehouseDescLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TargetWarehouseSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.TargetWarehouseTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SourceWarehouseDescLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SourceWarehouseSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.SourceWarehouseTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ManufactureDateTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ShipmentDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FinalClientTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InitialClientTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FinalClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalClientDescLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.InitialClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialClientDescLabel = New CapaUtil.TellaNoLabelFormat()
        Me.InitialClientLabel = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PrintWindowTextBox = New System.Windows.Forms.TextBox()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ErrorHeaderLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ErrorLogTextBox = New System.Windows.Forms.TextBox()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintSettingsDialog = New System.Windows.Forms.PrintDialog()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.OrderTypePanel.SuspendLayout()
        CType(Me.OrderTypeOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TargetWarehouseTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceWarehouseTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManufactureDateTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalClientTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialClientTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.TransferButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 542)
        Me.PanelPie.Size = New System.Drawing.Size(644, 57)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(644, 599)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.SeriesLabel)
        Me.Panel1.Controls.Add(Me.SeriesDescLabel)
        Me.Panel1.Controls.Add(Me.SeriesSearchButton)
        Me.Panel1.Controls.Add(Me.OrderTypePanel)
        Me.Panel1.Controls.Add(Me.SeriesTextBox)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.FinalClientTextBox)
        Me.Panel1.Controls.Add(Me.InitialClientTextBox)
        Me.Panel1.Controls.Add(Me.FinalClientSearchButton)
        Me.Panel1.Controls.Add(Me.FinalClientDescLabel)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.InitialClientSearchButton)
        Me.Panel1.Controls.Add(Me.InitialClientDescLabel)
        Me.Panel1.Controls.Add(Me.InitialClientLabel)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(632, 530)
        Me.Panel1.TabIndex = 22
        '
        'SeriesLabel
        '
        Me.SeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesLabel.Location = New System.Drawing.Point(9, 117)
        Me.SeriesLabel.Name = "Label6"
        Me.SeriesLabel.Size = New System.Drawing.Size(119, 23)
        Me.SeriesLabel.TabIndex = 110
        Me.SeriesLabel.Text = "Serie Pedidos"
        Me.SeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SeriesDescLabel
        '
        Me.SeriesDescLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesDescLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesDescLabel.Location = New System.Drawing.Point(256, 116)
        Me.SeriesDescLabel.Name = "DescSerie1"
        Me.SeriesDescLabel.Size = New System.Drawing.Size(358, 23)
        Me.SeriesDescLabel.TabIndex = 109
        Me.SeriesDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesDescLabel.Value = Nothing
        Me.SeriesDescLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SeriesSearchButton
        '
        Me.SeriesSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SeriesSearchButton.CausesValidation = False
        Me.SeriesSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesSearchButton.Location = New System.Drawing.Point(205, 116)
        Me.SeriesSearchButton.Name = "BuscarSeriePedidos"
        Me.SeriesSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.SeriesSearchButton.TabIndex = 108
        Me.SeriesSearchButton.TabStop = False
        Me.SeriesSearchButton.Text = ". . ."
        Me.SeriesSearchButton.UseVisualStyleBackColor = False
        '
        'OrderTypePanel
        '
        Me.OrderTypePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrderTypePanel.Controls.Add(Me.OrderTypeOptionSet)
        Me.OrderTypePanel.Location = New System.Drawing.Point(110, 163)
        Me.OrderTypePanel.Name = "Panel3"
        Me.OrderTypePanel.Size = New System.Drawing.Size(402, 121)
        Me.OrderTypePanel.TabIndex = 112
        '
        'OrderTypeOptionSet
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.OrderTypeOptionSet.Appearance = Appearance1
        Me.OrderTypeOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.OrderTypeOptionSet.BloquearEdicion = False
        Me.OrderTypeOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OrderTypeOptionSet.ItemAppearance = Appearance2
        Appearance3.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance3
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Lunes"
        Appearance4.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance4
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Martes"
        Appearance5.FontData.SizeInPoints = 9.0!
        ValueListItem3.Appearance = Appearance5
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Miércoles"
        Appearance6.FontData.SizeInPoints = 9.0!
        ValueListItem4.Appearance = Appearance6
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Jueves"
        Appearance7.FontData.SizeInPoints = 9.0!
        ValueListItem5.Appearance = Appearance7
        ValueListItem5.DataValue = 5
        ValueListItem5.DisplayText = "Viernes"
        Appearance8.FontData.SizeInPoints = 9.0!
        ValueListItem6.Appearance = Appearance8
        ValueListItem6.DataValue = 6
        ValueListItem6.DisplayText = "Sábado"
        Appearance9.FontData.SizeInPoints = 9.0!
        ValueListItem7.Appearance = Appearance9
        ValueListItem7.DataValue = 7
        ValueListItem7.DisplayText = "Domingo"
        Appearance10.FontData.SizeInPoints = 9.0!
        ValueListItem8.Appearance = Appearance10
        ValueListItem8.DataValue = 8
        ValueListItem8.DisplayText = "Todos"
        Me.OrderTypeOptionSet.Items.Add(ValueListItem1)
        Me.OrderTypeOptionSet.Items.Add(ValueListItem2)
        Me.OrderTypeOptionSet.Items.Add(ValueListItem3)
        Me.OrderTypeOptionSet.Items.Add(ValueListItem4)
        Me.OrderTypeOptionSet.Items.Add(ValueListItem5)
        Me.OrderTypeOptionSet.Items.Add(ValueListItem6)
        Me.OrderTypeOptionSet.Items.Add(ValueListItem7)
        Me.OrderTypeOptionSet.Items.Add(ValueListItem8)
        Me.OrderTypeOptionSet.ItemSpacingHorizontal = 150
        Me.OrderTypeOptionSet.ItemSpacingVertical = 5
        Me.OrderTypeOptionSet.Location = New System.Drawing.Point(37, 16)
        Me.OrderTypeOptionSet.Name = "Opcion"
        Me.OrderTypeOptionSet.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OrderTypeOptionSet.Size = New System.Drawing.Size(338, 89)
        Me.OrderTypeOptionSet.TabIndex = 111
        Me.OrderTypeOptionSet.TextIndentation = 3
        '
        'SeriesTextBox
        '
        Me.SeriesTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesTextBox.Location = New System.Drawing.Point(134, 116)
        Me.SeriesTextBox.MaxLength = 6
        Me.SeriesTextBox.Name = "SeriePedidos"
        Me.SeriesTextBox.Size = New System.Drawing.Size(62, 22)
        Me.SeriesTextBox.TabIndex = 107
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.ReasonDescLabel)
        Me.GroupBox3.Controls.Add(Me.ReasonSearchButton)
        Me.GroupBox3.Controls.Add(Me.Motivo)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.TargetWarehouseDescLabel)
        Me.GroupBox3.Controls.Add(Me.TargetWarehouseSearchButton)
        Me.GroupBox3.Controls.Add(Me.TargetWarehouseTextBox)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.SourceWarehouseDescLabel)
        Me.GroupBox3.Controls.Add(Me.SourceWarehouseSearchButton)
        Me.GroupBox3.Controls.Add(Me.SourceWarehouseTextBox)
        Me.GroupBox3.Controls.Add(Me.ManufactureDateTextBox)
        Me.GroupBox3.Controls.Add(Me.ShipmentDateSearchButton)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(9, 319)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(602, 197)
        Me.GroupBox3.TabIndex = 102
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Fabricación"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 23)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "Motivo Regulariz."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReasonDescLabel
        '
        Me.ReasonDescLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReasonDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReasonDescLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReasonDescLabel.Location = New System.Drawing.Point(250, 111)
        Me.ReasonDescLabel.Name = "DescMotivo"
        Me.ReasonDescLabel.Size = New System.Drawing.Size(340, 23)
        Me.ReasonDescLabel.TabIndex = 123
        Me.ReasonDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReasonDescLabel.Value = Nothing
        Me.ReasonDescLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'ReasonSearchButton
        '
        Me.ReasonSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.ReasonSearchButton.CausesValidation = False
        Me.ReasonSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReasonSearchButton.Location = New System.Drawing.Point(199, 111)
        Me.ReasonSearchButton.Name = "BuscarMotivo"
        Me.ReasonSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.ReasonSearchButton.TabIndex = 122
        Me.ReasonSearchButton.TabStop = False
        Me.ReasonSearchButton.Text = ". . ."
        Me.ReasonSearchButton.UseVisualStyleBackColor = False
        '
        'Motivo
        '
        Me.Motivo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Motivo.Location = New System.Drawing.Point(131, 111)
        Me.Motivo.MaxLength = 6
        Me.Motivo.Name = "Motivo"
        Me.Motivo.Size = New System.Drawing.Size(62, 22)
        Me.Motivo.TabIndex = 121
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 23)
        Me.Label3.TabIndex = 120
        Me.Label3.Text = "Almacén Destino"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TargetWarehouseDescLabel
        '
        Me.TargetWarehouseDescLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TargetWarehouseDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TargetWarehouseDescLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetWarehouseDescLabel.Location = New System.Drawing.Point(250, 72)
        Me.TargetWarehouseDescLabel.Name = "DescAlmacen2"
        Me.TargetWarehouseDescLabel.Size = New System.Drawing.Size(340, 23)
        Me.TargetWarehouseDescLabel.TabIndex = 119
        Me.TargetWarehouseDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TargetWarehouseDescLabel.Value = Nothing
        Me.TargetWarehouseDescLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'TargetWarehouseSearchButton
        '
        Me.TargetWarehouseSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.TargetWarehouseSearchButton.CausesValidation = False
        Me.TargetWarehouseSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetWarehouseSearchButton.Location = New System.Drawing.Point(199, 72)
        Me.TargetWarehouseSearchButton.Name = "BuscarAlmacen2"
        Me.TargetWarehouseSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.TargetWarehouseSearchButton.TabIndex = 118
        Me.TargetWarehouseSearchButton.TabStop = False
        Me.TargetWarehouseSearchButton.Text = ". . ."
        Me.TargetWarehouseSearchButton.UseVisualStyleBackColor = False
        '
        'TargetWarehouseTextBox
        '
        Me.TargetWarehouseTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetWarehouseTextBox.Location = New System.Drawing.Point(131, 72)
        Me.TargetWarehouseTextBox.MaxLength = 6
        Me.TargetWarehouseTextBox.Name = "AlmacenDestino"
        Me.TargetWarehouseTextBox.Size = New System.Drawing.Size(62, 22)
        Me.TargetWarehouseTextBox.TabIndex = 117
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 23)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Almacén Origen"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SourceWarehouseDescLabel
        '
        Me.SourceWarehouseDescLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SourceWarehouseDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SourceWarehouseDescLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceWarehouseDescLabel.Location = New System.Drawing.Point(250, 34)
        Me.SourceWarehouseDescLabel.Name = "DescAlmacen1"
        Me.SourceWarehouseDescLabel.Size = New System.Drawing.Size(340, 23)
        Me.SourceWarehouseDescLabel.TabIndex = 115
        Me.SourceWarehouseDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SourceWarehouseDescLabel.Value = Nothing
        Me.SourceWarehouseDescLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SourceWarehouseSearchButton
        '
        Me.SourceWarehouseSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SourceWarehouseSearchButton.CausesValidation = False
        Me.SourceWarehouseSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceWarehouseSearchButton.Location = New System.Drawing.Point(199, 34)
        Me.SourceWarehouseSearchButton.Name = "BuscarAlmacen1"
        Me.SourceWarehouseSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.SourceWarehouseSearchButton.TabIndex = 114
        Me.SourceWarehouseSearchButton.TabStop = False
        Me.SourceWarehouseSearchButton.Text = ". . ."
        Me.SourceWarehouseSearchButton.UseVisualStyleBackColor = False
        '
        'SourceWarehouseTextBox
        '
        Me.SourceWarehouseTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceWarehouseTextBox.Location = New System.Drawing.Point(131, 34)
        Me.SourceWarehouseTextBox.MaxLength = 6
        Me.SourceWarehouseTextBox.Name = "AlmacenOrigen"
        Me.SourceWarehouseTextBox.Size = New System.Drawing.Size(62, 22)
        Me.SourceWarehouseTextBox.TabIndex = 113
        '
        'ManufactureDateTextBox
        '
        Me.ManufactureDateTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManufactureDateTextBox.Location = New System.Drawing.Point(131, 152)
        Me.ManufactureDateTextBox.MaxLength = 10
        Me.ManufactureDateTextBox.Name = "FechaFabricacion"
        Me.ManufactureDateTextBox.Size = New System.Drawing.Size(100, 22)
        Me.ManufactureDateTextBox.TabIndex = 104
        '
        'ShipmentDateSearchButton
        '
        Me.ShipmentDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.ShipmentDateSearchButton.CausesValidation = False
        Me.ShipmentDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipmentDateSearchButton.Location = New System.Drawing.Point(237, 152)
        Me.ShipmentDateSearchButton.Name = "BuscarFechaAlbaran"
        Me.ShipmentDateSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.ShipmentDateSearchButton.TabIndex = 106
        Me.ShipmentDateSearchButton.TabStop = False
        Me.ShipmentDateSearchButton.Text = ". . ."
        Me.ShipmentDateSearchButton.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 151)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 23)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Fecha Fabric."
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
        'FinalClientSearchButton
        '
        Me.FinalClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalClientSearchButton.CausesValidation = False
        Me.FinalClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientSearchButton.Location = New System.Drawing.Point(205, 67)
        Me.FinalClientSearchButton.Name = "BuscarCliente2"
        Me.FinalClientSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.FinalClientSearchButton.TabIndex = 85
        Me.FinalClientSearchButton.TabStop = False
        Me.FinalClientSearchButton.Text = ". . ."
        Me.FinalClientSearchButton.UseVisualStyleBackColor = False
        '
        'FinalClientDescLabel
        '
        Me.FinalClientDescLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalClientDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalClientDescLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientDescLabel.Location = New System.Drawing.Point(256, 67)
        Me.FinalClientDescLabel.Name = "DescCliente2"
        Me.FinalClientDescLabel.Size = New System.Drawing.Size(358, 23)
        Me.FinalClientDescLabel.TabIndex = 84
        Me.FinalClientDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalClientDescLabel.Value = Nothing
        Me.FinalClientDescLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 23)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "Cliente Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialClientSearchButton
        '
        Me.InitialClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialClientSearchButton.CausesValidation = False
        Me.InitialClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientSearchButton.Location = New System.Drawing.Point(205, 28)
        Me.InitialClientSearchButton.Name = "BuscarCliente1"
        Me.InitialClientSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.InitialClientSearchButton.TabIndex = 82
        Me.InitialClientSearchButton.TabStop = False
        Me.InitialClientSearchButton.Text = ". . ."
        Me.InitialClientSearchButton.UseVisualStyleBackColor = False
        '
        'InitialClientDescLabel
        '
        Me.InitialClientDescLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialClientDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialClientDescLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientDescLabel.Location = New System.Drawing.Point(256, 28)
        Me.InitialClientDescLabel.Name = "DescCliente1"
        Me.InitialClientDescLabel.Size = New System.Drawing.Size(358, 23)
        Me.InitialClientDescLabel.TabIndex = 81
        Me.InitialClientDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialClientDescLabel.Value = Nothing
        Me.InitialClientDescLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialClientLabel
        '
        Me.InitialClientLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientLabel.Location = New System.Drawing.Point(9, 29)
        Me.InitialClientLabel.Name = "Label7"
        Me.InitialClientLabel.Size = New System.Drawing.Size(107, 23)
        Me.InitialClientLabel.TabIndex = 80
        Me.InitialClientLabel.Text = "Cliente Inicial"
        Me.InitialClientLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.Controls.Add(Me.PrintWindowTextBox)
        Me.Panel2.Controls.Add(Me.PrintButton)
        Me.Panel2.Controls.Add(Me.ErrorHeaderLabel)
        Me.Panel2.Controls.Add(Me.CancelButton)
        Me.Panel2.Controls.Add(Me.ErrorLogTextBox)
        Me.Panel2.Location = New System.Drawing.Point(6, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(632, 530)
        Me.Panel2.AutoScroll = True
        Me.Panel2.TabIndex = 24
        Me.Panel2.Visible = False
        '
        'PrintWindowTextBox
        '
        Me.PrintWindowTextBox.Location = New System.Drawing.Point(240, 554)
        Me.PrintWindowTextBox.Name = "VentanaImpre"
        Me.PrintWindowTextBox.Size = New System.Drawing.Size(77, 26)
        Me.PrintWindowTextBox.TabIndex = 99
        Me.PrintWindowTextBox.Visible = False
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance11
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(323, 549)
        Me.PrintButton.Name = "Funcion4"
        Me.PrintButton.PressedAppearance = Appearance11
        Me.PrintButton.Size = New System.Drawing.Size(131, 33)
        Me.PrintButton.TabIndex = 98
        Me.PrintButton.Text = "Imprimir -F2-"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ErrorHeaderLabel
        '
        Me.ErrorHeaderLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ErrorHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorHeaderLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorHeaderLabel.ForeColor = System.Drawing.Color.White
        Me.ErrorHeaderLabel.Location = New System.Drawing.Point(10, 23)
        Me.ErrorHeaderLabel.Name = "Label10"
        Me.ErrorHeaderLabel.Size = New System.Drawing.Size(613, 27)
        Me.ErrorHeaderLabel.TabIndex = 97
        Me.ErrorHeaderLabel.Text = "ERRORES EN EL PROCESO DE TRASPASO A FABRICACIÓN"
        Me.ErrorHeaderLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance12
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(471, 549)
        Me.CancelButton.Name = "Funcion3"
        Me.CancelButton.PressedAppearance = Appearance12
        Me.CancelButton.Size = New System.Drawing.Size(131, 33)
        Me.CancelButton.TabIndex = 96
        Me.CancelButton.Text = "Salir -Esc-"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ErrorLogTextBox
        '
        Me.ErrorLogTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorLogTextBox.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.ErrorLogTextBox.ForeColor = System.Drawing.Color.Black
        Me.ErrorLogTextBox.Location = New System.Drawing.Point(10, 57)
        Me.ErrorLogTextBox.Multiline = True
        Me.ErrorLogTextBox.Name = "Ventana"
        Me.ErrorLogTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ErrorLogTextBox.Size = New System.Drawing.Size(613, 462)
        Me.ErrorLogTextBox.TabIndex = 0
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance13
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(443, 11)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance13
        Me.ExitButton.Size = New System.Drawing.Size(116, 33)
        Me.ExitButton.TabIndex = 95
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'TransferButton
        '
        Me.TransferButton.Appearance = Appearance14
        Me.TransferButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferButton.ConHover = True
        Me.TransferButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.TransferButton.Image = Nothing
        Me.TransferButton.Location = New System.Drawing.Point(79, 11)
        Me.TransferButton.Name = "Traspasar"
        Me.TransferButton.PressedAppearance = Appearance14
        Me.TransferButton.Size = New System.Drawing.Size(117, 33)
        Me.TransferButton.TabIndex = 96
        Me.TransferButton.Text = "Traspasar"
        Me.TransferButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PrintSettingsDialog
        '
        Me.PrintSettingsDialog.UseEXDialog = True
        '
        'ServiceOrderTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(644, 599)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTraspasoAFabricacionPedidosProgramados"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASO PEDIDOS PROGRAMADOS A FABRICACIÓN"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.OrderTypePanel.ResumeLayout(False)
        CType(Me.OrderTypeOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TargetWarehouseTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceWarehouseTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ManufactureDateTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalClientTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialClientTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FinalClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalClientDescLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents InitialClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialClientDescLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialClientLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinalClientTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InitialClientTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ShipmentDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SeriesLabel As System.Windows.Forms.Label
    Friend WithEvents SeriesDescLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SeriesSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SeriesTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents PrintSettingsDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents ManufactureDateTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OrderTypeOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents OrderTypePanel As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SourceWarehouseDescLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SourceWarehouseSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SourceWarehouseTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TargetWarehouseDescLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TargetWarehouseSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TargetWarehouseTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ReasonDescLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReasonSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Motivo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PrintWindowTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ErrorHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ErrorLogTextBox As System.Windows.Forms.TextBox
End Class
