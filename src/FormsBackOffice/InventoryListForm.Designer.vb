<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InventoryListForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim TellaNoFiltroGridFecha11 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTInventario", -1)
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodAlmacen")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NomAlmacen")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodFamilia")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NomFamilia")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodSubfamilia")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NomSubfamilia")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodArticulo")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NomArticulo")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UI")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UC")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UR")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UT")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UV")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SA")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EnvaseUd")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valoracion")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UTe")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UTs")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImportePMC")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImporteUPC")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImportePMC2")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UTI")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UTO")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("URI")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("URO")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UFI")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UFO")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UG")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMCAux")
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.UpcFallbackCheck = New System.Windows.Forms.CheckBox
        Me.GroupWarehousesCheck = New System.Windows.Forms.CheckBox
        Me.VatOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.ExcludeZeroStockCheck = New System.Windows.Forms.CheckBox
        Me.ValuationOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.InventoryDateCaption = New System.Windows.Forms.Label
        Me.InventoryDateEditor = New CapaUtil.TellaNoEditorFecha
        Me.ArticleToSearch = New CapaUtil.TellaNoBotonBuscador
        Me.ArticleToLabel = New CapaUtil.TellaNoLabelAsociado
        Me.ArticleToEditor = New CapaUtil.TellaNoEditorNumerico
        Me.ArticleToCaption = New System.Windows.Forms.Label
        Me.ArticleFromSearch = New CapaUtil.TellaNoBotonBuscador
        Me.ArticleFromLabel = New CapaUtil.TellaNoLabelAsociado
        Me.ArticleFromEditor = New CapaUtil.TellaNoEditorNumerico
        Me.Label8 = New System.Windows.Forms.Label
        Me.SubfamilyToSearch = New CapaUtil.TellaNoBotonBuscador
        Me.SubfamilyToLabel = New CapaUtil.TellaNoLabelAsociado
        Me.SubfamilyToEditor = New CapaUtil.TellaNoEditorNumerico
        Me.Label5 = New System.Windows.Forms.Label
        Me.SubfamilyFromSearch = New CapaUtil.TellaNoBotonBuscador
        Me.SubfamilyFromLabel = New CapaUtil.TellaNoLabelAsociado
        Me.SubfamilyFromEditor = New CapaUtil.TellaNoEditorNumerico
        Me.SubfamilyFromCaption = New System.Windows.Forms.Label
        Me.FamilyToSearch = New CapaUtil.TellaNoBotonBuscador
        Me.FamilyToLabel = New CapaUtil.TellaNoLabelAsociado
        Me.FamilyToEditor = New CapaUtil.TellaNoEditorNumerico
        Me.Label3 = New System.Windows.Forms.Label
        Me.FamilyFromSearch = New CapaUtil.TellaNoBotonBuscador
        Me.FamilyFromLabel = New CapaUtil.TellaNoLabelAsociado
        Me.FamilyFromEditor = New CapaUtil.TellaNoEditorNumerico
        Me.Label4 = New System.Windows.Forms.Label
        Me.WarehouseToSearch = New CapaUtil.TellaNoBotonBuscador
        Me.WarehouseToLabel = New CapaUtil.TellaNoLabelAsociado
        Me.WarehouseToEditor = New CapaUtil.TellaNoEditorNumerico
        Me.Label2 = New System.Windows.Forms.Label
        Me.WarehouseFromSearch = New CapaUtil.TellaNoBotonBuscador
        Me.WarehouseFromLabel = New CapaUtil.TellaNoLabelAsociado
        Me.WarehouseFromEditor = New CapaUtil.TellaNoEditorNumerico
        Me.Label1 = New System.Windows.Forms.Label
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ListButton = New CapaUtil.TellaNoBotonSinFoco
        Me.StockDataSet = New CapaDatos_Stocks.DsStock
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryGrid = New CapaUtil.TellaNoGrid
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.VatOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValuationOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleToEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleFromEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyToEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubfamilyFromEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyToEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyFromEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseToEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseFromEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.ListButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 445)
        Me.PanelPie.Size = New System.Drawing.Size(1013, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(1013, 514)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.UpcFallbackCheck)
        Me.GroupBox1.Controls.Add(Me.GroupWarehousesCheck)
        Me.GroupBox1.Controls.Add(Me.VatOptions)
        Me.GroupBox1.Controls.Add(Me.ExcludeZeroStockCheck)
        Me.GroupBox1.Controls.Add(Me.ValuationOptions)
        Me.GroupBox1.Controls.Add(Me.InventoryDateCaption)
        Me.GroupBox1.Controls.Add(Me.InventoryDateEditor)
        Me.GroupBox1.Controls.Add(Me.ArticleToSearch)
        Me.GroupBox1.Controls.Add(Me.ArticleToLabel)
        Me.GroupBox1.Controls.Add(Me.ArticleToEditor)
        Me.GroupBox1.Controls.Add(Me.ArticleToCaption)
        Me.GroupBox1.Controls.Add(Me.ArticleFromSearch)
        Me.GroupBox1.Controls.Add(Me.ArticleFromLabel)
        Me.GroupBox1.Controls.Add(Me.ArticleFromEditor)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.SubfamilyToSearch)
        Me.GroupBox1.Controls.Add(Me.SubfamilyToLabel)
        Me.GroupBox1.Controls.Add(Me.SubfamilyToEditor)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.SubfamilyFromSearch)
        Me.GroupBox1.Controls.Add(Me.SubfamilyFromLabel)
        Me.GroupBox1.Controls.Add(Me.SubfamilyFromEditor)
        Me.GroupBox1.Controls.Add(Me.SubfamilyFromCaption)
        Me.GroupBox1.Controls.Add(Me.FamilyToSearch)
        Me.GroupBox1.Controls.Add(Me.FamilyToLabel)
        Me.GroupBox1.Controls.Add(Me.FamilyToEditor)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.FamilyFromSearch)
        Me.GroupBox1.Controls.Add(Me.FamilyFromLabel)
        Me.GroupBox1.Controls.Add(Me.FamilyFromEditor)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.WarehouseToSearch)
        Me.GroupBox1.Controls.Add(Me.WarehouseToLabel)
        Me.GroupBox1.Controls.Add(Me.WarehouseToEditor)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.WarehouseFromSearch)
        Me.GroupBox1.Controls.Add(Me.WarehouseFromLabel)
        Me.GroupBox1.Controls.Add(Me.WarehouseFromEditor)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(991, 318)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'UpcFallbackCheck
        '
        Me.UpcFallbackCheck.AutoSize = True
        Me.UpcFallbackCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpcFallbackCheck.Location = New System.Drawing.Point(412, 287)
        Me.UpcFallbackCheck.Name = "chkUPCNulo"
        Me.UpcFallbackCheck.Size = New System.Drawing.Size(367, 19)
        Me.UpcFallbackCheck.TabIndex = 438
        Me.UpcFallbackCheck.Text = "En caso de aplicar valoración a UPC y no existir, aplicar PMC"
        Me.UpcFallbackCheck.UseVisualStyleBackColor = True
        '
        'GroupWarehousesCheck
        '
        Me.GroupWarehousesCheck.AutoSize = True
        Me.GroupWarehousesCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupWarehousesCheck.Location = New System.Drawing.Point(9, 287)
        Me.GroupWarehousesCheck.Name = "chkAgruparAlma"
        Me.GroupWarehousesCheck.Size = New System.Drawing.Size(139, 19)
        Me.GroupWarehousesCheck.TabIndex = 437
        Me.GroupWarehousesCheck.Text = "Agrupar Almacenes"
        Me.GroupWarehousesCheck.UseVisualStyleBackColor = True
        '
        'VatOptions
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.VatOptions.Appearance = Appearance1
        Me.VatOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.VatOptions.ImageTransparentColor = System.Drawing.Color.Empty
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Me.VatOptions.ItemAppearance = Appearance9
        Appearance10.FontData.BoldAsString = "True"
        ValueListItem17.Appearance = Appearance10
        ValueListItem17.DataValue = 1
        ValueListItem17.DisplayText = "No incluir IVA"
        Appearance11.FontData.BoldAsString = "True"
        ValueListItem18.Appearance = Appearance11
        ValueListItem18.DataValue = 2
        ValueListItem18.DisplayText = "Incluir sólo IVA"
        Appearance12.FontData.BoldAsString = "True"
        ValueListItem19.Appearance = Appearance12
        ValueListItem19.DataValue = 3
        ValueListItem19.DisplayText = "Incluir IVA y RE siempre"
        Appearance37.FontData.BoldAsString = "True"
        ValueListItem20.Appearance = Appearance37
        ValueListItem20.DataValue = 4
        ValueListItem20.DisplayText = "Incluir IVA siempre y RE según proveedor"
        Me.VatOptions.Items.Add(ValueListItem17)
        Me.VatOptions.Items.Add(ValueListItem18)
        Me.VatOptions.Items.Add(ValueListItem19)
        Me.VatOptions.Items.Add(ValueListItem20)
        Me.VatOptions.ItemSpacingHorizontal = 10
        Me.VatOptions.ItemSpacingVertical = 5
        Me.VatOptions.Location = New System.Drawing.Point(10, 231)
        Me.VatOptions.Name = "UOIVA"
        Me.VatOptions.Size = New System.Drawing.Size(498, 50)
        Me.VatOptions.TabIndex = 436
        '
        'ExcludeZeroStockCheck
        '
        Me.ExcludeZeroStockCheck.AutoSize = True
        Me.ExcludeZeroStockCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExcludeZeroStockCheck.Location = New System.Drawing.Point(9, 204)
        Me.ExcludeZeroStockCheck.Name = "chkExcluir"
        Me.ExcludeZeroStockCheck.Size = New System.Drawing.Size(326, 19)
        Me.ExcludeZeroStockCheck.TabIndex = 435
        Me.ExcludeZeroStockCheck.Text = "Excluir los Artículos con cero unidades del Inventario"
        Me.ExcludeZeroStockCheck.UseVisualStyleBackColor = True
        '
        'ValuationOptions
        '
        Appearance38.BackColor = System.Drawing.Color.Transparent
        Me.ValuationOptions.Appearance = Appearance38
        Me.ValuationOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ValuationOptions.ImageTransparentColor = System.Drawing.Color.Empty
        Appearance39.FontData.Name = "Arial"
        Appearance39.FontData.SizeInPoints = 9.0!
        Me.ValuationOptions.ItemAppearance = Appearance39
        Appearance40.FontData.BoldAsString = "True"
        ValueListItem21.Appearance = Appearance40
        ValueListItem21.DataValue = 1
        ValueListItem21.DisplayText = "Valoración a P.M.C. Actual"
        Appearance41.FontData.BoldAsString = "True"
        ValueListItem22.Appearance = Appearance41
        ValueListItem22.DataValue = 2
        ValueListItem22.DisplayText = "Valoración a U.P.C. Actual"
        Appearance42.FontData.BoldAsString = "True"
        ValueListItem23.Appearance = Appearance42
        ValueListItem23.DataValue = 3
        ValueListItem23.DisplayText = "Valoración a P.M.C. a Fecha"
        Appearance43.FontData.BoldAsString = "True"
        ValueListItem24.Appearance = Appearance43
        ValueListItem24.DataValue = 4
        ValueListItem24.DisplayText = "Valoración a U.P.C. a Fecha"
        Appearance44.FontData.BoldAsString = "True"
        ValueListItem25.Appearance = Appearance44
        ValueListItem25.DataValue = 5
        ValueListItem25.DisplayText = "Valoración a P.M.C. Actual del Almacén"
        Appearance45.FontData.BoldAsString = "True"
        ValueListItem26.Appearance = Appearance45
        ValueListItem26.DataValue = 6
        ValueListItem26.DisplayText = "Valoración a U.P.C. Actual del Almacén"
        Me.ValuationOptions.Items.Add(ValueListItem21)
        Me.ValuationOptions.Items.Add(ValueListItem22)
        Me.ValuationOptions.Items.Add(ValueListItem23)
        Me.ValuationOptions.Items.Add(ValueListItem24)
        Me.ValuationOptions.Items.Add(ValueListItem25)
        Me.ValuationOptions.Items.Add(ValueListItem26)
        Me.ValuationOptions.ItemSpacingHorizontal = 10
        Me.ValuationOptions.ItemSpacingVertical = 5
        Me.ValuationOptions.Location = New System.Drawing.Point(234, 153)
        Me.ValuationOptions.Name = "UOValoracion"
        Me.ValuationOptions.Size = New System.Drawing.Size(740, 50)
        Me.ValuationOptions.TabIndex = 434
        '
        'InventoryDateCaption
        '
        Me.InventoryDateCaption.AutoSize = True
        Me.InventoryDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryDateCaption.Location = New System.Drawing.Point(6, 157)
        Me.InventoryDateCaption.Name = "Label9"
        Me.InventoryDateCaption.Size = New System.Drawing.Size(100, 15)
        Me.InventoryDateCaption.TabIndex = 433
        Me.InventoryDateCaption.Text = "Fecha Inventario"
        '
        'InventoryDateEditor
        '
        Appearance46.BackColor = System.Drawing.Color.White
        Appearance46.BackColorDisabled = System.Drawing.Color.White
        Me.InventoryDateEditor.Appearance = Appearance46
        Me.InventoryDateEditor.DataFilter = TellaNoFiltroGridFecha11
        Me.InventoryDateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InventoryDateEditor.Location = New System.Drawing.Point(112, 153)
        Me.InventoryDateEditor.Name = "DTFecha"
        Me.InventoryDateEditor.Size = New System.Drawing.Size(103, 22)
        Me.InventoryDateEditor.TabIndex = 432
        '
        'ArticleToSearch
        '
        Me.ArticleToSearch.CausesValidation = False
        Me.ArticleToSearch.Cfg01_ControlEnlace = Nothing
        Me.ArticleToSearch.Cfg02_TablaSQL = Nothing
        Me.ArticleToSearch.Cfg03_ColumnasSQL = "*"
        Me.ArticleToSearch.Cfg04_WhereSQL = ""
        Me.ArticleToSearch.Cfg05_OrderBySQL = ""
        Me.ArticleToSearch.Cfg06_Enlazado_A_Clave = False
        Me.ArticleToSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleToSearch.Location = New System.Drawing.Point(726, 117)
        Me.ArticleToSearch.Name = "ArtBuscar2"
        Me.ArticleToSearch.Size = New System.Drawing.Size(25, 20)
        Me.ArticleToSearch.TabIndex = 431
        Me.ArticleToSearch.TabStop = False
        Me.ArticleToSearch.Text = "..."
        Me.ArticleToSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleToSearch.UseVisualStyleBackColor = True
        '
        'ArticleToLabel
        '
        Me.ArticleToLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleToLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleToLabel.Cfg01_ControlEnlace = Nothing
        Me.ArticleToLabel.cfg02_TablaLectura = Nothing
        Me.ArticleToLabel.cfg03_ColumnaLectura = Nothing
        Me.ArticleToLabel.cfg04_ColumnaMostrar = Nothing
        Me.ArticleToLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ArticleToLabel.Location = New System.Drawing.Point(757, 117)
        Me.ArticleToLabel.Name = "CAArt2"
        Me.ArticleToLabel.Size = New System.Drawing.Size(217, 20)
        Me.ArticleToLabel.TabIndex = 430
        Me.ArticleToLabel.UseMnemonic = False
        '
        'ArticleToEditor
        '
        Me.ArticleToEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ArticleToEditor.Location = New System.Drawing.Point(606, 117)
        Me.ArticleToEditor.Name = "UMArt2"
        Me.ArticleToEditor.Size = New System.Drawing.Size(114, 22)
        Me.ArticleToEditor.TabIndex = 429
        Me.ArticleToEditor.Value = Nothing
        '
        'ArticleToCaption
        '
        Me.ArticleToCaption.AutoSize = True
        Me.ArticleToCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleToCaption.Location = New System.Drawing.Point(486, 115)
        Me.ArticleToCaption.Name = "Label7"
        Me.ArticleToCaption.Size = New System.Drawing.Size(65, 15)
        Me.ArticleToCaption.TabIndex = 428
        Me.ArticleToCaption.Text = "Al Artículo"
        '
        'ArticleFromSearch
        '
        Me.ArticleFromSearch.CausesValidation = False
        Me.ArticleFromSearch.Cfg01_ControlEnlace = Nothing
        Me.ArticleFromSearch.Cfg02_TablaSQL = Nothing
        Me.ArticleFromSearch.Cfg03_ColumnasSQL = "*"
        Me.ArticleFromSearch.Cfg04_WhereSQL = ""
        Me.ArticleFromSearch.Cfg05_OrderBySQL = ""
        Me.ArticleFromSearch.Cfg06_Enlazado_A_Clave = False
        Me.ArticleFromSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleFromSearch.Location = New System.Drawing.Point(726, 88)
        Me.ArticleFromSearch.Name = "ArtBuscar1"
        Me.ArticleFromSearch.Size = New System.Drawing.Size(25, 20)
        Me.ArticleFromSearch.TabIndex = 427
        Me.ArticleFromSearch.TabStop = False
        Me.ArticleFromSearch.Text = "..."
        Me.ArticleFromSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleFromSearch.UseVisualStyleBackColor = True
        '
        'ArticleFromLabel
        '
        Me.ArticleFromLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArticleFromLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticleFromLabel.Cfg01_ControlEnlace = Nothing
        Me.ArticleFromLabel.cfg02_TablaLectura = Nothing
        Me.ArticleFromLabel.cfg03_ColumnaLectura = Nothing
        Me.ArticleFromLabel.cfg04_ColumnaMostrar = Nothing
        Me.ArticleFromLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ArticleFromLabel.Location = New System.Drawing.Point(757, 88)
        Me.ArticleFromLabel.Name = "CAArt1"
        Me.ArticleFromLabel.Size = New System.Drawing.Size(217, 20)
        Me.ArticleFromLabel.TabIndex = 426
        Me.ArticleFromLabel.UseMnemonic = False
        '
        'ArticleFromEditor
        '
        Me.ArticleFromEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ArticleFromEditor.Location = New System.Drawing.Point(606, 88)
        Me.ArticleFromEditor.Name = "UMArt1"
        Me.ArticleFromEditor.Size = New System.Drawing.Size(114, 22)
        Me.ArticleFromEditor.TabIndex = 425
        Me.ArticleFromEditor.Value = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(486, 85)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 15)
        Me.Label8.TabIndex = 424
        Me.Label8.Text = "Del Artículo"
        '
        'SubfamilyToSearch
        '
        Me.SubfamilyToSearch.CausesValidation = False
        Me.SubfamilyToSearch.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyToSearch.Cfg02_TablaSQL = Nothing
        Me.SubfamilyToSearch.Cfg03_ColumnasSQL = "*"
        Me.SubfamilyToSearch.Cfg04_WhereSQL = ""
        Me.SubfamilyToSearch.Cfg05_OrderBySQL = ""
        Me.SubfamilyToSearch.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilyToSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyToSearch.Location = New System.Drawing.Point(684, 48)
        Me.SubfamilyToSearch.Name = "SubBuscar2"
        Me.SubfamilyToSearch.Size = New System.Drawing.Size(25, 20)
        Me.SubfamilyToSearch.TabIndex = 423
        Me.SubfamilyToSearch.TabStop = False
        Me.SubfamilyToSearch.Text = "..."
        Me.SubfamilyToSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilyToSearch.UseVisualStyleBackColor = True
        '
        'SubfamilyToLabel
        '
        Me.SubfamilyToLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyToLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyToLabel.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyToLabel.cfg02_TablaLectura = Nothing
        Me.SubfamilyToLabel.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyToLabel.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyToLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SubfamilyToLabel.Location = New System.Drawing.Point(715, 48)
        Me.SubfamilyToLabel.Name = "CASub2"
        Me.SubfamilyToLabel.Size = New System.Drawing.Size(259, 20)
        Me.SubfamilyToLabel.TabIndex = 422
        Me.SubfamilyToLabel.UseMnemonic = False
        '
        'SubfamilyToEditor
        '
        Me.SubfamilyToEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SubfamilyToEditor.Location = New System.Drawing.Point(606, 48)
        Me.SubfamilyToEditor.Name = "UMSub2"
        Me.SubfamilyToEditor.Size = New System.Drawing.Size(72, 22)
        Me.SubfamilyToEditor.TabIndex = 421
        Me.SubfamilyToEditor.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(486, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 15)
        Me.Label5.TabIndex = 420
        Me.Label5.Text = "A la Subfamilia"
        '
        'SubfamilyFromSearch
        '
        Me.SubfamilyFromSearch.CausesValidation = False
        Me.SubfamilyFromSearch.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyFromSearch.Cfg02_TablaSQL = Nothing
        Me.SubfamilyFromSearch.Cfg03_ColumnasSQL = "*"
        Me.SubfamilyFromSearch.Cfg04_WhereSQL = ""
        Me.SubfamilyFromSearch.Cfg05_OrderBySQL = ""
        Me.SubfamilyFromSearch.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilyFromSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyFromSearch.Location = New System.Drawing.Point(684, 18)
        Me.SubfamilyFromSearch.Name = "SubBuscar1"
        Me.SubfamilyFromSearch.Size = New System.Drawing.Size(25, 20)
        Me.SubfamilyFromSearch.TabIndex = 419
        Me.SubfamilyFromSearch.TabStop = False
        Me.SubfamilyFromSearch.Text = "..."
        Me.SubfamilyFromSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SubfamilyFromSearch.UseVisualStyleBackColor = True
        '
        'SubfamilyFromLabel
        '
        Me.SubfamilyFromLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubfamilyFromLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubfamilyFromLabel.Cfg01_ControlEnlace = Nothing
        Me.SubfamilyFromLabel.cfg02_TablaLectura = Nothing
        Me.SubfamilyFromLabel.cfg03_ColumnaLectura = Nothing
        Me.SubfamilyFromLabel.cfg04_ColumnaMostrar = Nothing
        Me.SubfamilyFromLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SubfamilyFromLabel.Location = New System.Drawing.Point(715, 18)
        Me.SubfamilyFromLabel.Name = "CASub1"
        Me.SubfamilyFromLabel.Size = New System.Drawing.Size(259, 20)
        Me.SubfamilyFromLabel.TabIndex = 418
        Me.SubfamilyFromLabel.UseMnemonic = False
        '
        'SubfamilyFromEditor
        '
        Me.SubfamilyFromEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SubfamilyFromEditor.Location = New System.Drawing.Point(606, 18)
        Me.SubfamilyFromEditor.Name = "UMSub1"
        Me.SubfamilyFromEditor.Size = New System.Drawing.Size(72, 22)
        Me.SubfamilyFromEditor.TabIndex = 417
        Me.SubfamilyFromEditor.Value = Nothing
        '
        'SubfamilyFromCaption
        '
        Me.SubfamilyFromCaption.AutoSize = True
        Me.SubfamilyFromCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyFromCaption.Location = New System.Drawing.Point(486, 16)
        Me.SubfamilyFromCaption.Name = "Label6"
        Me.SubfamilyFromCaption.Size = New System.Drawing.Size(98, 15)
        Me.SubfamilyFromCaption.TabIndex = 416
        Me.SubfamilyFromCaption.Text = "De la Subfamilia"
        '
        'FamilyToSearch
        '
        Me.FamilyToSearch.CausesValidation = False
        Me.FamilyToSearch.Cfg01_ControlEnlace = Nothing
        Me.FamilyToSearch.Cfg02_TablaSQL = Nothing
        Me.FamilyToSearch.Cfg03_ColumnasSQL = "*"
        Me.FamilyToSearch.Cfg04_WhereSQL = ""
        Me.FamilyToSearch.Cfg05_OrderBySQL = ""
        Me.FamilyToSearch.Cfg06_Enlazado_A_Clave = False
        Me.FamilyToSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyToSearch.Location = New System.Drawing.Point(190, 117)
        Me.FamilyToSearch.Name = "FamBuscar2"
        Me.FamilyToSearch.Size = New System.Drawing.Size(25, 20)
        Me.FamilyToSearch.TabIndex = 415
        Me.FamilyToSearch.TabStop = False
        Me.FamilyToSearch.Text = "..."
        Me.FamilyToSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilyToSearch.UseVisualStyleBackColor = True
        '
        'FamilyToLabel
        '
        Me.FamilyToLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamilyToLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamilyToLabel.Cfg01_ControlEnlace = Nothing
        Me.FamilyToLabel.cfg02_TablaLectura = Nothing
        Me.FamilyToLabel.cfg03_ColumnaLectura = Nothing
        Me.FamilyToLabel.cfg04_ColumnaMostrar = Nothing
        Me.FamilyToLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FamilyToLabel.Location = New System.Drawing.Point(221, 117)
        Me.FamilyToLabel.Name = "CAFam2"
        Me.FamilyToLabel.Size = New System.Drawing.Size(246, 20)
        Me.FamilyToLabel.TabIndex = 414
        Me.FamilyToLabel.UseMnemonic = False
        '
        'FamilyToEditor
        '
        Me.FamilyToEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FamilyToEditor.Location = New System.Drawing.Point(112, 117)
        Me.FamilyToEditor.Name = "UMFam2"
        Me.FamilyToEditor.Size = New System.Drawing.Size(72, 22)
        Me.FamilyToEditor.TabIndex = 413
        Me.FamilyToEditor.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 15)
        Me.Label3.TabIndex = 412
        Me.Label3.Text = "A la Familia"
        '
        'FamilyFromSearch
        '
        Me.FamilyFromSearch.CausesValidation = False
        Me.FamilyFromSearch.Cfg01_ControlEnlace = Nothing
        Me.FamilyFromSearch.Cfg02_TablaSQL = Nothing
        Me.FamilyFromSearch.Cfg03_ColumnasSQL = "*"
        Me.FamilyFromSearch.Cfg04_WhereSQL = ""
        Me.FamilyFromSearch.Cfg05_OrderBySQL = ""
        Me.FamilyFromSearch.Cfg06_Enlazado_A_Clave = False
        Me.FamilyFromSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyFromSearch.Location = New System.Drawing.Point(190, 88)
        Me.FamilyFromSearch.Name = "FamBuscar1"
        Me.FamilyFromSearch.Size = New System.Drawing.Size(25, 20)
        Me.FamilyFromSearch.TabIndex = 411
        Me.FamilyFromSearch.TabStop = False
        Me.FamilyFromSearch.Text = "..."
        Me.FamilyFromSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FamilyFromSearch.UseVisualStyleBackColor = True
        '
        'FamilyFromLabel
        '
        Me.FamilyFromLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FamilyFromLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamilyFromLabel.Cfg01_ControlEnlace = Nothing
        Me.FamilyFromLabel.cfg02_TablaLectura = Nothing
        Me.FamilyFromLabel.cfg03_ColumnaLectura = Nothing
        Me.FamilyFromLabel.cfg04_ColumnaMostrar = Nothing
        Me.FamilyFromLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FamilyFromLabel.Location = New System.Drawing.Point(221, 88)
        Me.FamilyFromLabel.Name = "CAFam1"
        Me.FamilyFromLabel.Size = New System.Drawing.Size(246, 20)
        Me.FamilyFromLabel.TabIndex = 410
        Me.FamilyFromLabel.UseMnemonic = False
        '
        'FamilyFromEditor
        '
        Me.FamilyFromEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FamilyFromEditor.Location = New System.Drawing.Point(112, 88)
        Me.FamilyFromEditor.Name = "UMFam1"
        Me.FamilyFromEditor.Size = New System.Drawing.Size(72, 22)
        Me.FamilyFromEditor.TabIndex = 409
        Me.FamilyFromEditor.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 15)
        Me.Label4.TabIndex = 408
        Me.Label4.Text = "De la Familia"
        '
        'WarehouseToSearch
        '
        Me.WarehouseToSearch.CausesValidation = False
        Me.WarehouseToSearch.Cfg01_ControlEnlace = Nothing
        Me.WarehouseToSearch.Cfg02_TablaSQL = Nothing
        Me.WarehouseToSearch.Cfg03_ColumnasSQL = "*"
        Me.WarehouseToSearch.Cfg04_WhereSQL = ""
        Me.WarehouseToSearch.Cfg05_OrderBySQL = ""
        Me.WarehouseToSearch.Cfg06_Enlazado_A_Clave = False
        Me.WarehouseToSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseToSearch.Location = New System.Drawing.Point(190, 48)
        Me.WarehouseToSearch.Name = "AlmaBuscar2"
        Me.WarehouseToSearch.Size = New System.Drawing.Size(25, 20)
        Me.WarehouseToSearch.TabIndex = 407
        Me.WarehouseToSearch.TabStop = False
        Me.WarehouseToSearch.Text = "..."
        Me.WarehouseToSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.WarehouseToSearch.UseVisualStyleBackColor = True
        '
        'WarehouseToLabel
        '
        Me.WarehouseToLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseToLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseToLabel.Cfg01_ControlEnlace = Nothing
        Me.WarehouseToLabel.cfg02_TablaLectura = Nothing
        Me.WarehouseToLabel.cfg03_ColumnaLectura = Nothing
        Me.WarehouseToLabel.cfg04_ColumnaMostrar = Nothing
        Me.WarehouseToLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarehouseToLabel.Location = New System.Drawing.Point(221, 48)
        Me.WarehouseToLabel.Name = "CAAlma2"
        Me.WarehouseToLabel.Size = New System.Drawing.Size(246, 20)
        Me.WarehouseToLabel.TabIndex = 406
        Me.WarehouseToLabel.UseMnemonic = False
        '
        'WarehouseToEditor
        '
        Me.WarehouseToEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarehouseToEditor.Location = New System.Drawing.Point(112, 48)
        Me.WarehouseToEditor.Name = "UMAlma2"
        Me.WarehouseToEditor.Size = New System.Drawing.Size(72, 22)
        Me.WarehouseToEditor.TabIndex = 405
        Me.WarehouseToEditor.Value = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 15)
        Me.Label2.TabIndex = 404
        Me.Label2.Text = "Al Almacén"
        '
        'WarehouseFromSearch
        '
        Me.WarehouseFromSearch.CausesValidation = False
        Me.WarehouseFromSearch.Cfg01_ControlEnlace = Nothing
        Me.WarehouseFromSearch.Cfg02_TablaSQL = Nothing
        Me.WarehouseFromSearch.Cfg03_ColumnasSQL = "*"
        Me.WarehouseFromSearch.Cfg04_WhereSQL = ""
        Me.WarehouseFromSearch.Cfg05_OrderBySQL = ""
        Me.WarehouseFromSearch.Cfg06_Enlazado_A_Clave = False
        Me.WarehouseFromSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseFromSearch.Location = New System.Drawing.Point(190, 18)
        Me.WarehouseFromSearch.Name = "AlmaBuscar1"
        Me.WarehouseFromSearch.Size = New System.Drawing.Size(25, 20)
        Me.WarehouseFromSearch.TabIndex = 403
        Me.WarehouseFromSearch.TabStop = False
        Me.WarehouseFromSearch.Text = "..."
        Me.WarehouseFromSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.WarehouseFromSearch.UseVisualStyleBackColor = True
        '
        'WarehouseFromLabel
        '
        Me.WarehouseFromLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseFromLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseFromLabel.Cfg01_ControlEnlace = Nothing
        Me.WarehouseFromLabel.cfg02_TablaLectura = Nothing
        Me.WarehouseFromLabel.cfg03_ColumnaLectura = Nothing
        Me.WarehouseFromLabel.cfg04_ColumnaMostrar = Nothing
        Me.WarehouseFromLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarehouseFromLabel.Location = New System.Drawing.Point(221, 18)
        Me.WarehouseFromLabel.Name = "CAAlma1"
        Me.WarehouseFromLabel.Size = New System.Drawing.Size(246, 20)
        Me.WarehouseFromLabel.TabIndex = 2
        Me.WarehouseFromLabel.UseMnemonic = False
        '
        'WarehouseFromEditor
        '
        Me.WarehouseFromEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarehouseFromEditor.Location = New System.Drawing.Point(112, 18)
        Me.WarehouseFromEditor.Name = "UMAlma1"
        Me.WarehouseFromEditor.Size = New System.Drawing.Size(72, 22)
        Me.WarehouseFromEditor.TabIndex = 0
        Me.WarehouseFromEditor.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Del Almacén"
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance33
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(428, 16)
        Me.HelpButton.Name = "AYUDA"
        Me.HelpButton.PressedAppearance = Appearance33
        Me.HelpButton.Size = New System.Drawing.Size(139, 35)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance34
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(86, 16)
        Me.PrintButton.Name = "btnImprimir"
        Me.PrintButton.PressedAppearance = Appearance34
        Me.PrintButton.Size = New System.Drawing.Size(139, 35)
        Me.PrintButton.TabIndex = 3
        Me.PrintButton.Text = "CANCELAR"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ListButton
        '
        Me.ListButton.Appearance = Appearance35
        Me.ListButton.BackColor = System.Drawing.Color.Transparent
        Me.ListButton.ConHover = True
        Me.ListButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ListButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ListButton.Image = Nothing
        Me.ListButton.Location = New System.Drawing.Point(785, 16)
        Me.ListButton.Name = "btnSalir"
        Me.ListButton.PressedAppearance = Appearance35
        Me.ListButton.Size = New System.Drawing.Size(139, 35)
        Me.ListButton.TabIndex = 2
        Me.ListButton.Text = "LISTAR"
        Me.ListButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ListButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'StockDataSet
        '
        Me.StockDataSet.DataSetName = "DsStock"
        Me.StockDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "DTInventario"
        Me.InventoryBindingSource.DataSource = Me.StockDataSet
        '
        'InventoryGrid
        '
        Me.InventoryGrid.ArribaAbajo = False
        Me.InventoryGrid.AsignarLayoutEdicion = False
        Me.InventoryGrid.AsignarLayoutLectura = False
        Me.InventoryGrid.BloquearEdicion = False
        Me.InventoryGrid.DataSource = Me.InventoryBindingSource
        UltraGridColumn34.Header.VisiblePosition = 0
        UltraGridColumn35.Header.VisiblePosition = 1
        UltraGridColumn36.Header.VisiblePosition = 2
        UltraGridColumn37.Header.VisiblePosition = 3
        UltraGridColumn38.Header.VisiblePosition = 4
        UltraGridColumn39.Header.VisiblePosition = 5
        UltraGridColumn40.Header.VisiblePosition = 6
        UltraGridColumn41.Header.VisiblePosition = 7
        UltraGridColumn42.Header.VisiblePosition = 8
        UltraGridColumn43.Header.VisiblePosition = 9
        UltraGridColumn44.Header.VisiblePosition = 24
        UltraGridColumn45.Header.VisiblePosition = 25
        UltraGridColumn46.Header.VisiblePosition = 13
        UltraGridColumn47.Header.VisiblePosition = 17
        UltraGridColumn48.Header.VisiblePosition = 18
        UltraGridColumn49.Header.VisiblePosition = 19
        UltraGridColumn50.Header.VisiblePosition = 20
        UltraGridColumn51.Header.VisiblePosition = 26
        UltraGridColumn52.Header.VisiblePosition = 27
        UltraGridColumn53.Header.VisiblePosition = 21
        UltraGridColumn54.Header.VisiblePosition = 22
        UltraGridColumn55.Header.VisiblePosition = 23
        UltraGridColumn56.Header.VisiblePosition = 11
        UltraGridColumn57.Header.VisiblePosition = 15
        UltraGridColumn58.Header.VisiblePosition = 10
        UltraGridColumn59.Header.VisiblePosition = 14
        UltraGridColumn60.Header.VisiblePosition = 12
        UltraGridColumn61.Header.VisiblePosition = 16
        UltraGridColumn62.Header.VisiblePosition = 28
        UltraGridColumn63.Header.VisiblePosition = 29
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63})
        Me.InventoryGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.InventoryGrid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InventoryGrid.Location = New System.Drawing.Point(3, 325)
        Me.InventoryGrid.Name = "UG"
        Me.InventoryGrid.Size = New System.Drawing.Size(991, 105)
        Me.InventoryGrid.TabIndex = 3
        Me.InventoryGrid.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.InventoryGrid)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 433)
        Me.Panel1.TabIndex = 439
        '
        'FormInventario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1013, 514)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormInventario"
        Me.ShowInTaskbar = False
        Me.Text = "LISTADO DE INVENTARIO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.VatOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValuationOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleToEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleFromEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyToEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubfamilyFromEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyToEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyFromEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseToEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseFromEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents WarehouseFromEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WarehouseFromLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents WarehouseToSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents WarehouseFromSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents WarehouseToLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents WarehouseToEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FamilyToSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyFromSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamilyFromLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamilyFromEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FamilyToLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamilyToEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SubfamilyToSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyToLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyToEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SubfamilyFromSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubfamilyFromLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SubfamilyFromEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SubfamilyFromCaption As System.Windows.Forms.Label
    Friend WithEvents InventoryDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ArticleToSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleToLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleToEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticleToCaption As System.Windows.Forms.Label
    Friend WithEvents ArticleFromSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleFromLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleFromEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ValuationOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents InventoryDateCaption As System.Windows.Forms.Label
    Friend WithEvents ExcludeZeroStockCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ListButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StockDataSet As CapaDatos_Stocks.DsStock
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryGrid As CapaUtil.TellaNoGrid
    Friend WithEvents VatOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupWarehousesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents UpcFallbackCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
