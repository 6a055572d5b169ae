<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockBreakdownForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ArticleValue = New CapaUtil.TellaNoLabelFormat
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.MaxStockPickerButton = New CapaUtil.TellaNoBotonClick
        Me.MinStockPickerButton = New CapaUtil.TellaNoBotonClick
        Me.TotalExitsValue = New CapaUtil.TellaNoLabelFormat
        Me.Label18 = New System.Windows.Forms.Label
        Me.ExitManufacturedValue = New CapaUtil.TellaNoLabelFormat
        Me.Label19 = New System.Windows.Forms.Label
        Me.ExitAdjustedValue = New CapaUtil.TellaNoLabelFormat
        Me.Label20 = New System.Windows.Forms.Label
        Me.ExitTransferValue = New CapaUtil.TellaNoLabelFormat
        Me.Label21 = New System.Windows.Forms.Label
        Me.ExitSalesValue = New CapaUtil.TellaNoLabelFormat
        Me.Label22 = New System.Windows.Forms.Label
        Me.CurrentStockValue = New CapaUtil.TellaNoLabelFormat
        Me.Label17 = New System.Windows.Forms.Label
        Me.TotalEntriesValue = New CapaUtil.TellaNoLabelFormat
        Me.Label16 = New System.Windows.Forms.Label
        Me.EntryManufacturedValue = New CapaUtil.TellaNoLabelFormat
        Me.Label15 = New System.Windows.Forms.Label
        Me.EntryAdjustedValue = New CapaUtil.TellaNoLabelFormat
        Me.Label14 = New System.Windows.Forms.Label
        Me.EntryTransferValue = New CapaUtil.TellaNoLabelFormat
        Me.Label13 = New System.Windows.Forms.Label
        Me.EntryPurchaseValue = New CapaUtil.TellaNoLabelFormat
        Me.Label12 = New System.Windows.Forms.Label
        Me.InitialUnitsValue = New CapaUtil.TellaNoLabelFormat
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.MaxStockValue = New CapaUtil.TellaNoLabelFormat
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TransferAmountValue = New CapaUtil.TellaNoLabelFormat
        Me.Label27 = New System.Windows.Forms.Label
        Me.UnitCostValue = New CapaUtil.TellaNoLabelFormat
        Me.AverageCostValue = New CapaUtil.TellaNoLabelFormat
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.PurchaseAmountValue = New CapaUtil.TellaNoLabelFormat
        Me.InitialAmountValue = New CapaUtil.TellaNoLabelFormat
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.BreakdownButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PurchasePickerButton = New CapaUtil.TellaNoBotonClick
        Me.SalePickerButton = New CapaUtil.TellaNoBotonClick
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.BreakdownButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 633)
        Me.PanelPie.Size = New System.Drawing.Size(669, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(669, 702)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'TellaNoLabelFormat1
        '
        Me.ArticleValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleValue.Location = New System.Drawing.Point(141, 26)
        Me.ArticleValue.Name = "TellaNoLabelFormat1"
        Me.ArticleValue.Size = New System.Drawing.Size(128, 27)
        Me.ArticleValue.TabIndex = 0
        Me.ArticleValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ArticleValue.Value = Nothing
        Me.ArticleValue.VerFechaLimite = New Date(0)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Artículo"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(105, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 27)
        Me.Label2.TabIndex = 3
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(641, 91)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(239, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(378, 27)
        Me.Label4.TabIndex = 7
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(19, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 15)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Almacén"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(105, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 27)
        Me.Label6.TabIndex = 6
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(239, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(378, 27)
        Me.Label3.TabIndex = 4
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 15)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Stock Mínimo"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SalePickerButton)
        Me.GroupBox2.Controls.Add(Me.PurchasePickerButton)
        Me.GroupBox2.Controls.Add(Me.MaxStockPickerButton)
        Me.GroupBox2.Controls.Add(Me.MinStockPickerButton)
        Me.GroupBox2.Controls.Add(Me.TotalExitsValue)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.ExitManufacturedValue)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.ExitAdjustedValue)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.ExitTransferValue)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.ExitSalesValue)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.CurrentStockValue)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.TotalEntriesValue)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.EntryManufacturedValue)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.EntryAdjustedValue)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.EntryTransferValue)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.EntryPurchaseValue)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.InitialUnitsValue)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.MaxStockValue)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.ArticleValue)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 222)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(641, 391)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        '
        'btnStocMaxTyc
        '
        Me.MaxStockPickerButton.BackColor = System.Drawing.Color.Transparent
        Me.MaxStockPickerButton.CausesValidation = False
        Me.MaxStockPickerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxStockPickerButton.Location = New System.Drawing.Point(579, 26)
        Me.MaxStockPickerButton.Name = "btnStocMaxTyc"
        Me.MaxStockPickerButton.Size = New System.Drawing.Size(38, 27)
        Me.MaxStockPickerButton.TabIndex = 462
        Me.MaxStockPickerButton.TabStop = False
        Me.MaxStockPickerButton.Text = ". . ."
        Me.MaxStockPickerButton.UseVisualStyleBackColor = False
        '
        'btnStocMinTyc
        '
        Me.MinStockPickerButton.BackColor = System.Drawing.Color.Transparent
        Me.MinStockPickerButton.CausesValidation = False
        Me.MinStockPickerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinStockPickerButton.Location = New System.Drawing.Point(275, 26)
        Me.MinStockPickerButton.Name = "btnStocMinTyc"
        Me.MinStockPickerButton.Size = New System.Drawing.Size(38, 27)
        Me.MinStockPickerButton.TabIndex = 461
        Me.MinStockPickerButton.TabStop = False
        Me.MinStockPickerButton.Text = ". . ."
        Me.MinStockPickerButton.UseVisualStyleBackColor = False
        '
        'TellaNoLabelFormat10
        '
        Me.TotalExitsValue.BackColor = System.Drawing.Color.White
        Me.TotalExitsValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalExitsValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalExitsValue.Location = New System.Drawing.Point(444, 250)
        Me.TotalExitsValue.Name = "TellaNoLabelFormat10"
        Me.TotalExitsValue.Size = New System.Drawing.Size(128, 27)
        Me.TotalExitsValue.TabIndex = 38
        Me.TotalExitsValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalExitsValue.Value = Nothing
        Me.TotalExitsValue.VerFechaLimite = New Date(0)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(330, 256)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 15)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Total Salidas"
        '
        'TellaNoLabelFormat11
        '
        Me.ExitManufacturedValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExitManufacturedValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExitManufacturedValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitManufacturedValue.Location = New System.Drawing.Point(444, 214)
        Me.ExitManufacturedValue.Name = "TellaNoLabelFormat11"
        Me.ExitManufacturedValue.Size = New System.Drawing.Size(128, 27)
        Me.ExitManufacturedValue.TabIndex = 36
        Me.ExitManufacturedValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExitManufacturedValue.Value = Nothing
        Me.ExitManufacturedValue.VerFechaLimite = New Date(0)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(330, 220)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(97, 15)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Uds. Fabric. Sal."
        '
        'TellaNoLabelFormat12
        '
        Me.ExitAdjustedValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExitAdjustedValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExitAdjustedValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitAdjustedValue.Location = New System.Drawing.Point(444, 180)
        Me.ExitAdjustedValue.Name = "TellaNoLabelFormat12"
        Me.ExitAdjustedValue.Size = New System.Drawing.Size(128, 27)
        Me.ExitAdjustedValue.TabIndex = 34
        Me.ExitAdjustedValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExitAdjustedValue.Value = Nothing
        Me.ExitAdjustedValue.VerFechaLimite = New Date(0)
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(330, 186)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(94, 15)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "Uds. Regul. Sal."
        '
        'TellaNoLabelFormat13
        '
        Me.ExitTransferValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExitTransferValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExitTransferValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitTransferValue.Location = New System.Drawing.Point(444, 144)
        Me.ExitTransferValue.Name = "TellaNoLabelFormat13"
        Me.ExitTransferValue.Size = New System.Drawing.Size(128, 27)
        Me.ExitTransferValue.TabIndex = 32
        Me.ExitTransferValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExitTransferValue.Value = Nothing
        Me.ExitTransferValue.VerFechaLimite = New Date(0)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(330, 150)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(94, 15)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "Uds. Trasp. Sal."
        '
        'TellaNoLabelFormat14
        '
        Me.ExitSalesValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExitSalesValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExitSalesValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitSalesValue.Location = New System.Drawing.Point(444, 108)
        Me.ExitSalesValue.Name = "TellaNoLabelFormat14"
        Me.ExitSalesValue.Size = New System.Drawing.Size(128, 27)
        Me.ExitSalesValue.TabIndex = 30
        Me.ExitSalesValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExitSalesValue.Value = Nothing
        Me.ExitSalesValue.VerFechaLimite = New Date(0)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(330, 114)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(67, 15)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "Uds. Venta"
        '
        'TellaNoLabelFormat9
        '
        Me.CurrentStockValue.BackColor = System.Drawing.Color.White
        Me.CurrentStockValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurrentStockValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentStockValue.Location = New System.Drawing.Point(141, 338)
        Me.CurrentStockValue.Name = "TellaNoLabelFormat9"
        Me.CurrentStockValue.Size = New System.Drawing.Size(128, 27)
        Me.CurrentStockValue.TabIndex = 26
        Me.CurrentStockValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CurrentStockValue.Value = Nothing
        Me.CurrentStockValue.VerFechaLimite = New Date(0)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(19, 344)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 15)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "Stock Actual"
        '
        'TellaNoLabelFormat8
        '
        Me.TotalEntriesValue.BackColor = System.Drawing.Color.White
        Me.TotalEntriesValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalEntriesValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalEntriesValue.Location = New System.Drawing.Point(141, 286)
        Me.TotalEntriesValue.Name = "TellaNoLabelFormat8"
        Me.TotalEntriesValue.Size = New System.Drawing.Size(128, 27)
        Me.TotalEntriesValue.TabIndex = 24
        Me.TotalEntriesValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalEntriesValue.Value = Nothing
        Me.TotalEntriesValue.VerFechaLimite = New Date(0)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(19, 292)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 15)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "Total Entradas"
        '
        'TellaNoLabelFormat7
        '
        Me.EntryManufacturedValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EntryManufacturedValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EntryManufacturedValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryManufacturedValue.Location = New System.Drawing.Point(141, 250)
        Me.EntryManufacturedValue.Name = "TellaNoLabelFormat7"
        Me.EntryManufacturedValue.Size = New System.Drawing.Size(128, 27)
        Me.EntryManufacturedValue.TabIndex = 22
        Me.EntryManufacturedValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EntryManufacturedValue.Value = Nothing
        Me.EntryManufacturedValue.VerFechaLimite = New Date(0)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(19, 256)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 15)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "Uds. Fabric. Ent."
        '
        'TellaNoLabelFormat6
        '
        Me.EntryAdjustedValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EntryAdjustedValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EntryAdjustedValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryAdjustedValue.Location = New System.Drawing.Point(141, 216)
        Me.EntryAdjustedValue.Name = "TellaNoLabelFormat6"
        Me.EntryAdjustedValue.Size = New System.Drawing.Size(128, 27)
        Me.EntryAdjustedValue.TabIndex = 20
        Me.EntryAdjustedValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EntryAdjustedValue.Value = Nothing
        Me.EntryAdjustedValue.VerFechaLimite = New Date(0)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(19, 222)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(94, 15)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Uds. Regul. Ent."
        '
        'TellaNoLabelFormat5
        '
        Me.EntryTransferValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EntryTransferValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EntryTransferValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTransferValue.Location = New System.Drawing.Point(141, 180)
        Me.EntryTransferValue.Name = "TellaNoLabelFormat5"
        Me.EntryTransferValue.Size = New System.Drawing.Size(128, 27)
        Me.EntryTransferValue.TabIndex = 18
        Me.EntryTransferValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EntryTransferValue.Value = Nothing
        Me.EntryTransferValue.VerFechaLimite = New Date(0)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(19, 186)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(94, 15)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Uds. Trasp. Ent."
        '
        'TellaNoLabelFormat4
        '
        Me.EntryPurchaseValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EntryPurchaseValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EntryPurchaseValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryPurchaseValue.Location = New System.Drawing.Point(141, 144)
        Me.EntryPurchaseValue.Name = "TellaNoLabelFormat4"
        Me.EntryPurchaseValue.Size = New System.Drawing.Size(128, 27)
        Me.EntryPurchaseValue.TabIndex = 16
        Me.EntryPurchaseValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EntryPurchaseValue.Value = Nothing
        Me.EntryPurchaseValue.VerFechaLimite = New Date(0)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(19, 150)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 15)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Uds. Compra"
        '
        'TellaNoLabelFormat3
        '
        Me.InitialUnitsValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialUnitsValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialUnitsValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialUnitsValue.Location = New System.Drawing.Point(141, 108)
        Me.InitialUnitsValue.Name = "TellaNoLabelFormat3"
        Me.InitialUnitsValue.Size = New System.Drawing.Size(128, 27)
        Me.InitialUnitsValue.TabIndex = 14
        Me.InitialUnitsValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InitialUnitsValue.Value = Nothing
        Me.InitialUnitsValue.VerFechaLimite = New Date(0)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 114)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 15)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Uds. Iniciales"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(329, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 19)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "SALIDAS"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(13, 76)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(99, 19)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "ENTRADAS"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(330, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 15)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Stock Máximo"
        '
        'TellaNoLabelFormat2
        '
        Me.MaxStockValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaxStockValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaxStockValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxStockValue.Location = New System.Drawing.Point(444, 26)
        Me.MaxStockValue.Name = "TellaNoLabelFormat2"
        Me.MaxStockValue.Size = New System.Drawing.Size(128, 27)
        Me.MaxStockValue.TabIndex = 9
        Me.MaxStockValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MaxStockValue.Value = Nothing
        Me.MaxStockValue.VerFechaLimite = New Date(0)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TransferAmountValue)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.UnitCostValue)
        Me.GroupBox3.Controls.Add(Me.AverageCostValue)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.PurchaseAmountValue)
        Me.GroupBox3.Controls.Add(Me.InitialAmountValue)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 98)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(641, 119)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        '
        'TellaNoLabelFormat19
        '
        Me.TransferAmountValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TransferAmountValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransferAmountValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferAmountValue.Location = New System.Drawing.Point(141, 81)
        Me.TransferAmountValue.Name = "TellaNoLabelFormat19"
        Me.TransferAmountValue.Size = New System.Drawing.Size(128, 27)
        Me.TransferAmountValue.TabIndex = 42
        Me.TransferAmountValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TransferAmountValue.Value = Nothing
        Me.TransferAmountValue.VerFechaLimite = New Date(0)
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(19, 87)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(114, 15)
        Me.Label27.TabIndex = 41
        Me.Label27.Text = "Importe Traspasos"
        '
        'TellaNoLabelFormat18
        '
        Me.UnitCostValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UnitCostValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitCostValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitCostValue.Location = New System.Drawing.Point(444, 50)
        Me.UnitCostValue.Name = "TellaNoLabelFormat18"
        Me.UnitCostValue.Size = New System.Drawing.Size(128, 27)
        Me.UnitCostValue.TabIndex = 40
        Me.UnitCostValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UnitCostValue.Value = Nothing
        Me.UnitCostValue.VerFechaLimite = New Date(0)
        '
        'TellaNoLabelFormat17
        '
        Me.AverageCostValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AverageCostValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AverageCostValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AverageCostValue.Location = New System.Drawing.Point(444, 18)
        Me.AverageCostValue.Name = "TellaNoLabelFormat17"
        Me.AverageCostValue.Size = New System.Drawing.Size(128, 27)
        Me.AverageCostValue.TabIndex = 39
        Me.AverageCostValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AverageCostValue.Value = Nothing
        Me.AverageCostValue.VerFechaLimite = New Date(0)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(368, 56)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 15)
        Me.Label25.TabIndex = 38
        Me.Label25.Text = "U.P.C."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(368, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 15)
        Me.Label26.TabIndex = 37
        Me.Label26.Text = "P.M.C."
        '
        'TellaNoLabelFormat16
        '
        Me.PurchaseAmountValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PurchaseAmountValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PurchaseAmountValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchaseAmountValue.Location = New System.Drawing.Point(141, 50)
        Me.PurchaseAmountValue.Name = "TellaNoLabelFormat16"
        Me.PurchaseAmountValue.Size = New System.Drawing.Size(128, 27)
        Me.PurchaseAmountValue.TabIndex = 36
        Me.PurchaseAmountValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PurchaseAmountValue.Value = Nothing
        Me.PurchaseAmountValue.VerFechaLimite = New Date(0)
        '
        'TellaNoLabelFormat15
        '
        Me.InitialAmountValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialAmountValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialAmountValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialAmountValue.Location = New System.Drawing.Point(141, 18)
        Me.InitialAmountValue.Name = "TellaNoLabelFormat15"
        Me.InitialAmountValue.Size = New System.Drawing.Size(128, 27)
        Me.InitialAmountValue.TabIndex = 35
        Me.InitialAmountValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InitialAmountValue.Value = Nothing
        Me.InitialAmountValue.VerFechaLimite = New Date(0)
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(19, 56)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(99, 15)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "Importe Compra"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(19, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(87, 15)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "Importe Inicial"
        '
        'btnDesglose
        '
        Me.BreakdownButton.Appearance = Appearance1
        Me.BreakdownButton.BackColor = System.Drawing.Color.Transparent
        Me.BreakdownButton.ConHover = True
        Me.BreakdownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BreakdownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BreakdownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BreakdownButton.Image = Nothing
        Me.BreakdownButton.Location = New System.Drawing.Point(423, 14)
        Me.BreakdownButton.Name = "btnDesglose"
        Me.BreakdownButton.PressedAppearance = Appearance1
        Me.BreakdownButton.Size = New System.Drawing.Size(149, 39)
        Me.BreakdownButton.TabIndex = 84
        Me.BreakdownButton.Text = "Desglose"
        Me.BreakdownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BreakdownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'btnSalir
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(95, 14)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(149, 39)
        Me.ExitButton.TabIndex = 85
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(656, 621)
        Me.Panel1.TabIndex = 11
        '
        'btnCompraTyc
        '
        Me.PurchasePickerButton.BackColor = System.Drawing.Color.Transparent
        Me.PurchasePickerButton.CausesValidation = False
        Me.PurchasePickerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchasePickerButton.Location = New System.Drawing.Point(275, 144)
        Me.PurchasePickerButton.Name = "btnCompraTyc"
        Me.PurchasePickerButton.Size = New System.Drawing.Size(38, 27)
        Me.PurchasePickerButton.TabIndex = 463
        Me.PurchasePickerButton.TabStop = False
        Me.PurchasePickerButton.Text = ". . ."
        Me.PurchasePickerButton.UseVisualStyleBackColor = False
        '
        'btnVentaTyc
        '
        Me.SalePickerButton.BackColor = System.Drawing.Color.Transparent
        Me.SalePickerButton.CausesValidation = False
        Me.SalePickerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalePickerButton.Location = New System.Drawing.Point(579, 144)
        Me.SalePickerButton.Name = "btnVentaTyc"
        Me.SalePickerButton.Size = New System.Drawing.Size(38, 27)
        Me.SalePickerButton.TabIndex = 464
        Me.SalePickerButton.TabStop = False
        Me.SalePickerButton.Text = ". . ."
        Me.SalePickerButton.UseVisualStyleBackColor = False
        '
        'FormDesgloseStock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(669, 702)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormDesgloseStock"
        Me.Text = "DESGLOSE DE STOCK"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ArticleValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents EntryManufacturedValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents EntryAdjustedValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents EntryTransferValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents EntryPurchaseValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents InitialUnitsValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MaxStockValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalExitsValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ExitManufacturedValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ExitAdjustedValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ExitTransferValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ExitSalesValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CurrentStockValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TotalEntriesValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents UnitCostValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AverageCostValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents PurchaseAmountValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialAmountValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TransferAmountValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BreakdownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MaxStockPickerButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MinStockPickerButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SalePickerButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PurchasePickerButton As CapaUtil.TellaNoBotonClick
End Class
