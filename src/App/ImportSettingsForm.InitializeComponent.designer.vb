Partial Class ImportSettingsForm
    Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim Label18 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EtiUltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EtiUltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EtiUltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ImportOptionsGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SeparadorTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.ImportBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DsImportaciones = New CapaDatos.DsImportaciones()
        Me.SeparadorLabel = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.AlbaCCambioUPCLabel = New System.Windows.Forms.Label()
        Me.InventoryEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.AlbaCPedirConfirmLabel = New System.Windows.Forms.Label()
        Me.SeparatorCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.TaxSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.PriceCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.AlbaCCrearAlmacenLabel = New System.Windows.Forms.Label()
        Me.DiscountCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.AlbaCCrearIVALabel = New System.Windows.Forms.Label()
        Me.AlbaCTipoActualizTellaNoEditorOption = New CapaUtil.TellaNoEditorOption()
        Me.TaxCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.AlbaCUdSupLabel = New System.Windows.Forms.Label()
        Me.FicheroAlbaCCMtoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.FicheroAlbaCLabel = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ArtVendibleLabel = New System.Windows.Forms.Label()
        Me.SellableCheckBox = New System.Windows.Forms.CheckBox()
        Me.ArtPrecioModifLabel = New System.Windows.Forms.Label()
        Me.PriceCheckBox = New System.Windows.Forms.CheckBox()
        Me.ArtArticuloTPVLabel = New System.Windows.Forms.Label()
        Me.PosArticleCheckBox = New System.Windows.Forms.CheckBox()
        Me.ArtInventariableLabel = New System.Windows.Forms.Label()
        Me.InventoryCheckBox = New System.Windows.Forms.CheckBox()
        Me.ArtCrearDescrGrafLabel = New System.Windows.Forms.Label()
        Me.IncludeCheckBox = New System.Windows.Forms.CheckBox()
        Me.ArtCrearDescrAbrevLabel = New System.Windows.Forms.Label()
        Me.ArtCrearDescrAbrevCheckBox = New System.Windows.Forms.CheckBox()
        Me.SeparatorTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.ArtCrearProveedorLabel = New System.Windows.Forms.Label()
        Me.ArticleVatCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.ArtCrearIVAVLabel = New System.Windows.Forms.Label()
        Me.ArtCrearIVAVCMtoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ArticleDescriptionCheck = New CapaUtil.TellaNoEditorCheck()
        Me.TipoArticulosLabel = New System.Windows.Forms.Label()
        Me.ImportModeOption = New CapaUtil.TellaNoEditorOption()
        Me.AlternativeSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ArtCrearIVALabel = New System.Windows.Forms.Label()
        Me.ImportFlagEditor = New CapaUtil.TellaNoEditorCheck()
        Me.ArtCrearFamiliaLabel = New System.Windows.Forms.Label()
        Me.SalesCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.TopHintLabel = New System.Windows.Forms.Label()
        Me.FicheroArticulosLabel = New System.Windows.Forms.Label()
        Me.ArtCrearDepartamentoLabel = New System.Windows.Forms.Label()
        Me.StockCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DepartmentSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FicheroAlternativosLabel = New System.Windows.Forms.Label()
        Me.ImportPathEditor = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.FourthSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ExportFlagEditor = New CapaUtil.TellaNoEditorCheck()
        Me.DepartmentLabel = New System.Windows.Forms.Label()
        Me.FicheroDepartamentosLabel = New System.Windows.Forms.Label()
        Me.ImportTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.FamilySearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ExportCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.SubfamilyLabel = New System.Windows.Forms.Label()
        Me.FicheroSubfamiliasLabel = New System.Windows.Forms.Label()
        Me.ExportTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SubfamilySearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ReportCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.SobreFamiliasLabel = New System.Windows.Forms.Label()
        Me.FicheroFamiliasLabel = New System.Windows.Forms.Label()
        Me.ExportNameEditor = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RapportLabel = New System.Windows.Forms.Label()
        Me.RapportTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ReportTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.FicheroRapportLabel = New System.Windows.Forms.Label()
        Me.FirstSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.SearchTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.SICrearAlmacenTyCLabel = New System.Windows.Forms.Label()
        Me.ProductCheckBox = New System.Windows.Forms.CheckBox()
        Me.FamilySearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.ArtTyCCrearDepartamentoCheckBox = New System.Windows.Forms.CheckBox()
        Me.ArtTyCCrearSubfamiliaCheckBox = New System.Windows.Forms.CheckBox()
        Me.ArtTyCCrearFamiliaCheckBox = New System.Windows.Forms.CheckBox()
        Me.ArtTyCCrearProveedorCheckBox = New System.Windows.Forms.CheckBox()
        Me.ArtTyCCrearIVAVCheckBox = New System.Windows.Forms.CheckBox()
        Me.VatCheckBox = New System.Windows.Forms.CheckBox()
        Me.SupplierSearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.FicheroPoblacionesTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.StockCheckBox = New System.Windows.Forms.CheckBox()
        Me.ArticleSearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ImportPanelGroupBox = New System.Windows.Forms.GroupBox()
        Me.ImportFlagCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ImportSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ImportNameEditor = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ClientesSDOCrearCPCMtoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ClientesSDOCrearCalleTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ClientCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SeparatorSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SupplierGroupBox = New System.Windows.Forms.GroupBox()
        Me.SupplierSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SobreCamarerosTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ReportNameEditor = New CapaUtil.TellaNoEditorTexto()
        Me.FicheroCamarerosLabel = New System.Windows.Forms.Label()
        Me.ReportPrintCheck = New CapaUtil.TellaNoEditorCheck()
        Me.FileHintLabel = New System.Windows.Forms.Label()
        Me.CodeHintLabel = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ArticleSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SobreProveedoresTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ProvCrearCPCMtoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.SupplierCheckEditor = New CapaUtil.TellaNoEditorCheck()
        Me.SectionHintLabel = New System.Windows.Forms.Label()
        Me.ValueHintLabel = New System.Windows.Forms.Label()
        Me.ProviderHintLabel = New System.Windows.Forms.Label()
        Me.FicheroProveedoresLabel = New System.Windows.Forms.Label()
        Me.SupplierTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.FicheroClientesLabel = New System.Windows.Forms.Label()
        Me.ReportFileEditor = New CapaUtil.TellaNoEditorTexto()
        Me.CliCrearCPLabel = New System.Windows.Forms.Label()
        Me.ReportOptionCheck = New CapaUtil.TellaNoEditorCheck()
        Me.CliCrearFPLabel = New System.Windows.Forms.Label()
        Me.ReportDateCheck = New CapaUtil.TellaNoEditorCheck()
        Me.SobreClientesLabel = New System.Windows.Forms.Label()
        Me.ReportTotalsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ReportSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ClientGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TaxCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ClientCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ReceiptCheckBox = New System.Windows.Forms.CheckBox()
        Me.ReceiptSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ZoneGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ZoneCheckBox = New System.Windows.Forms.CheckBox()
        Me.ClientSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MinMaxGroupBox = New System.Windows.Forms.GroupBox()
        Me.lblCrearMinMax = New System.Windows.Forms.Label()
        Me.MinMaxCheckBox = New System.Windows.Forms.CheckBox()
        Me.ZoneSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ZoneLabel = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.FileOpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.TellaNoBotonSinFoco1 = New CapaUtil.TellaNoBotonBuscador()
        Me.TellaNoEditorTexto1 = New CapaUtil.TellaNoEditorTexto()
        Me.FicheroClientesSDOCMtoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.FicheroArticulosTyCTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.FicheroSITyCTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.txt_MinMax = New CapaUtil.TellaNoEditorTexto()
        Me.txt_Zonas = New CapaUtil.TellaNoEditorTexto()
        Me.ZonesTextEditor = New CapaUtil.TellaNoEditorTexto()
        Label18 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.ImportOptionsGroupBox.SuspendLayout()
        CType(Me.SeparadorTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsImportaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.AlbaCTipoActualizTellaNoEditorOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FicheroAlbaCCMtoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.SeparatorTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImportModeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ImportPathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ImportTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ExportTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ExportNameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ReportTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SearchTabPage.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.FicheroPoblacionesTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImportPanelGroupBox.SuspendLayout()
        CType(Me.ImportNameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.SupplierGroupBox.SuspendLayout()
        CType(Me.ReportNameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.SupplierTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.ReportFileEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.ClientGroupBox.SuspendLayout()
        Me.ZoneGroupBox.SuspendLayout()
        Me.MinMaxGroupBox.SuspendLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.TellaNoEditorTexto1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FicheroClientesSDOCMtoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FicheroArticulosTyCTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FicheroSITyCTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_MinMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Zonas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZonesTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(815, 695)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(46, 141)
        Label18.Name = "ArtTyCCrearDepartamentoLabel"
        Label18.Size = New System.Drawing.Size(191, 15)
        Label18.TabIndex = 13
        Label18.Text = "Crear Departamento si no existe"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(46, 118)
        Label17.Name = "ArtTyCCrearSubfamiliaLabel"
        Label17.Size = New System.Drawing.Size(170, 15)
        Label17.TabIndex = 11
        Label17.Text = "Crear Subfamilia si no existe"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(46, 94)
        Label16.Name = "ArtTyCCrearFamiliaLabel"
        Label16.Size = New System.Drawing.Size(150, 15)
        Label16.TabIndex = 9
        Label16.Text = "Crear Familia si no existe"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(46, 69)
        Label15.Name = "ArtTyCCrearProveedorLabel"
        Label15.Size = New System.Drawing.Size(169, 15)
        Label15.TabIndex = 7
        Label15.Text = "Crear Proveedor si no existe"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(46, 46)
        Label20.Name = "ArtTyCCrearIVAVLabel"
        Label20.Size = New System.Drawing.Size(180, 15)
        Label20.TabIndex = 6
        Label20.Text = "Crear IVA de Venta si no existe"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(46, 22)
        Label19.Name = "ArtTyCCrearIVACLabel"
        Label19.Size = New System.Drawing.Size(193, 15)
        Label19.TabIndex = 5
        Label19.Text = "Crear IVA de Compra si no existe"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(17, 166)
        Label21.Name = "FicheroArticulosTyCLabel"
        Label21.Size = New System.Drawing.Size(208, 15)
        Label21.TabIndex = 4
        Label21.Text = "Fichero de Artículos de Talla y Color"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.ImportOptionsGroupBox)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox7)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox6)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox5)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(787, 621)
        '
        'ImportOptionsGroupBox
        '
        Me.ImportOptionsGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.ImportOptionsGroupBox.Controls.Add(Me.Label5)
        Me.ImportOptionsGroupBox.Controls.Add(Me.SeparadorTellaNoEditorTexto)
        Me.ImportOptionsGroupBox.Controls.Add(Me.SeparadorLabel)
        Me.ImportOptionsGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportOptionsGroupBox.Location = New System.Drawing.Point(13, 3)
        Me.ImportOptionsGroupBox.Name = "GroupBox8"
        Me.ImportOptionsGroupBox.Size = New System.Drawing.Size(337, 78)
        Me.ImportOptionsGroupBox.TabIndex = 53
        Me.ImportOptionsGroupBox.TabStop = False
        Me.ImportOptionsGroupBox.Text = "General"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.[Fixed3D]
        Me.Label5.Location = New System.Drawing.Point(218, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 53)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "El carácter 9 se tratará como un tabulador"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SeparadorTellaNoEditorTexto
        '
        Me.SeparadorTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "Separador", True))
        Me.SeparadorTellaNoEditorTexto.Location = New System.Drawing.Point(165, 25)
        Me.SeparadorTellaNoEditorTexto.Name = "SeparadorTellaNoEditorTexto"
        Me.SeparadorTellaNoEditorTexto.Size = New System.Drawing.Size(40, 22)
        Me.SeparadorTellaNoEditorTexto.TabIndex = 36
        '
        'ImportBindingSource
        '
        Me.ImportBindingSource.DataMember = "DTImport"
        Me.ImportBindingSource.DataSource = Me.DsImportaciones
        '
        'DsImportaciones
        '
        Me.DsImportaciones.DataSetName = "DsImportaciones"
        Me.DsImportaciones.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SeparadorLabel
        '
        Me.SeparadorLabel.AutoSize = True
        Me.SeparadorLabel.Location = New System.Drawing.Point(17, 28)
        Me.SeparadorLabel.Name = "SeparadorLabel"
        Me.SeparadorLabel.Size = New System.Drawing.Size(134, 15)
        Me.SeparadorLabel.TabIndex = 35
        Me.SeparadorLabel.Text = "Separador de Campos"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.AlbaCCambioUPCLabel)
        Me.GroupBox7.Controls.Add(Me.InventoryEditorCheck)
        Me.GroupBox7.Controls.Add(Me.AlbaCPedirConfirmLabel)
        Me.GroupBox7.Controls.Add(Me.SeparatorCheckEditor)
        Me.GroupBox7.Controls.Add(Me.TaxSearchButton)
        Me.GroupBox7.Controls.Add(Me.PriceCheckEditor)
        Me.GroupBox7.Controls.Add(Me.AlbaCCrearAlmacenLabel)
        Me.GroupBox7.Controls.Add(Me.DiscountCheckEditor)
        Me.GroupBox7.Controls.Add(Me.AlbaCCrearIVALabel)
        Me.GroupBox7.Controls.Add(Me.AlbaCTipoActualizTellaNoEditorOption)
        Me.GroupBox7.Controls.Add(Me.TaxCheckEditor)
        Me.GroupBox7.Controls.Add(Me.AlbaCUdSupLabel)
        Me.GroupBox7.Controls.Add(Me.FicheroAlbaCCMtoEditorTexto)
        Me.GroupBox7.Controls.Add(Me.FicheroAlbaCLabel)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(355, 308)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(389, 299)
        Me.GroupBox7.TabIndex = 52
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Albaranes de Compra"
        '
        'AlbaCCambioUPCLabel
        '
        Me.AlbaCCambioUPCLabel.AutoSize = True
        Me.AlbaCCambioUPCLabel.Location = New System.Drawing.Point(50, 210)
        Me.AlbaCCambioUPCLabel.Name = "AlbaCCambioUPCLabel"
        Me.AlbaCCambioUPCLabel.Size = New System.Drawing.Size(298, 15)
        Me.AlbaCCambioUPCLabel.TabIndex = 46
        Me.AlbaCCambioUPCLabel.Text = "Generar Rapport de los cambios de precio de coste"
        '
        'InventoryEditorCheck
        '
        Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
        Me.InventoryEditorCheck.Appearance = Appearance17
        Me.InventoryEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.InventoryEditorCheck.BitAsociado = 0
        Me.InventoryEditorCheck.BloquearEdicion = False
        Me.InventoryEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "AlbaCCambioUPC", True))
        Me.InventoryEditorCheck.Location = New System.Drawing.Point(19, 210)
        Me.InventoryEditorCheck.Name = "AlbaCCambioUPCCMtoEditorCheck"
        Me.InventoryEditorCheck.Size = New System.Drawing.Size(25, 20)
        Me.InventoryEditorCheck.TabIndex = 47
        '
        'AlbaCPedirConfirmLabel
        '
        Me.AlbaCPedirConfirmLabel.AutoSize = True
        Me.AlbaCPedirConfirmLabel.Location = New System.Drawing.Point(50, 168)
        Me.AlbaCPedirConfirmLabel.Name = "AlbaCPedirConfirmLabel"
        Me.AlbaCPedirConfirmLabel.Size = New System.Drawing.Size(203, 15)
        Me.AlbaCPedirConfirmLabel.TabIndex = 45
        Me.AlbaCPedirConfirmLabel.Text = "Pedir confirmación si el P.V.P. varía"
        '
        'SeparatorCheckEditor
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SeparatorCheckEditor.Appearance = Appearance10
        Me.SeparatorCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorCheckEditor.BitAsociado = 0
        Me.SeparatorCheckEditor.BloquearEdicion = False
        Me.SeparatorCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "AlbaCPedirConfirm", True))
        Me.SeparatorCheckEditor.Location = New System.Drawing.Point(19, 168)
        Me.SeparatorCheckEditor.Name = "AlbaCPedirConfirmTellaNoEditorCheck"
        Me.SeparatorCheckEditor.Size = New System.Drawing.Size(18, 20)
        Me.SeparatorCheckEditor.TabIndex = 46
        '
        'TaxSearchButton
        '
        Me.TaxSearchButton.CausesValidation = False
        Me.TaxSearchButton.Cfg01_ControlEnlace = Nothing
        Me.TaxSearchButton.Cfg02_TablaSQL = Nothing
        Me.TaxSearchButton.Cfg03_ColumnasSQL = "*"
        Me.TaxSearchButton.Cfg04_WhereSQL = ""
        Me.TaxSearchButton.Cfg05_OrderBySQL = ""
        Me.TaxSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.TaxSearchButton.Location = New System.Drawing.Point(331, 258)
        Me.TaxSearchButton.Name = "btn7"
        Me.TaxSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.TaxSearchButton.TabIndex = 14
        Me.TaxSearchButton.TabStop = False
        Me.TaxSearchButton.Text = "..."
        Me.TaxSearchButton.UseVisualStyleBackColor = True
        '
        'PriceCheckEditor
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PriceCheckEditor.Appearance = Appearance4
        Me.PriceCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.PriceCheckEditor.BitAsociado = 0
        Me.PriceCheckEditor.BloquearEdicion = False
        Me.PriceCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "AlbaCCrearAlmacen", True))
        Me.PriceCheckEditor.Location = New System.Drawing.Point(20, 25)
        Me.PriceCheckEditor.Name = "AlbaCCrearAlmacenTellaNoEditorCheck"
        Me.PriceCheckEditor.Size = New System.Drawing.Size(25, 20)
        Me.PriceCheckEditor.TabIndex = 37
        '
        'AlbaCCrearAlmacenLabel
        '
        Me.AlbaCCrearAlmacenLabel.AutoSize = True
        Me.AlbaCCrearAlmacenLabel.BackColor = System.Drawing.Color.Transparent
        Me.AlbaCCrearAlmacenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlbaCCrearAlmacenLabel.Location = New System.Drawing.Point(50, 25)
        Me.AlbaCCrearAlmacenLabel.Name = "AlbaCCrearAlmacenLabel"
        Me.AlbaCCrearAlmacenLabel.Size = New System.Drawing.Size(160, 15)
        Me.AlbaCCrearAlmacenLabel.TabIndex = 36
        Me.AlbaCCrearAlmacenLabel.Text = "Crear Almacén si no existe"
        '
        'DiscountCheckEditor
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DiscountCheckEditor.Appearance = Appearance11
        Me.DiscountCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.DiscountCheckEditor.BitAsociado = 0
        Me.DiscountCheckEditor.BloquearEdicion = False
        Me.DiscountCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "AlbaCCrearIVA", True))
        Me.DiscountCheckEditor.Location = New System.Drawing.Point(20, 45)
        Me.DiscountCheckEditor.Name = "AlbaCCrearIVACMtoEditorCheck"
        Me.DiscountCheckEditor.Size = New System.Drawing.Size(25, 20)
        Me.DiscountCheckEditor.TabIndex = 39
        '
        'AlbaCCrearIVALabel
        '
        Me.AlbaCCrearIVALabel.AutoSize = True
        Me.AlbaCCrearIVALabel.BackColor = System.Drawing.Color.Transparent
        Me.AlbaCCrearIVALabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlbaCCrearIVALabel.Location = New System.Drawing.Point(50, 45)
        Me.AlbaCCrearIVALabel.Name = "AlbaCCrearIVALabel"
        Me.AlbaCCrearIVALabel.Size = New System.Drawing.Size(128, 15)
        Me.AlbaCCrearIVALabel.TabIndex = 38
        Me.AlbaCCrearIVALabel.Text = "Crear IVA si no existe"
        '
        'AlbaCTipoActualizTellaNoEditorOption
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.AlbaCTipoActualizTellaNoEditorOption.Appearance = Appearance1
        Me.AlbaCTipoActualizTellaNoEditorOption.BackColor = System.Drawing.Color.Transparent
        Me.AlbaCTipoActualizTellaNoEditorOption.BloquearEdicion = False
        Me.AlbaCTipoActualizTellaNoEditorOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.AlbaCTipoActualizTellaNoEditorOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "AlbaCTipoActualiz", True))
        Me.AlbaCTipoActualizTellaNoEditorOption.ItemAppearance = Appearance18
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "No actualizar nunca el P.V.P."
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Actualizar siempre P.V.P. que contenga la lín. alba."
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Actualizar si el  P.V.P. de la línea es diferente"
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Actualizar P.V.P. en función del Precio de Coste"
        Me.AlbaCTipoActualizTellaNoEditorOption.Items.Add(ValueListItem1)
        Me.AlbaCTipoActualizTellaNoEditorOption.Items.Add(ValueListItem2)
        Me.AlbaCTipoActualizTellaNoEditorOption.Items.Add(ValueListItem3)
        Me.AlbaCTipoActualizTellaNoEditorOption.Items.Add(ValueListItem4)
        Me.AlbaCTipoActualizTellaNoEditorOption.ItemSpacingVertical = 8
        Me.AlbaCTipoActualizTellaNoEditorOption.Location = New System.Drawing.Point(19, 68)
        Me.AlbaCTipoActualizTellaNoEditorOption.Name = "AlbaCTipoActualizTellaNoEditorOption"
        Me.AlbaCTipoActualizTellaNoEditorOption.Size = New System.Drawing.Size(320, 96)
        Me.AlbaCTipoActualizTellaNoEditorOption.TabIndex = 41
        '
        'TaxCheckEditor
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TaxCheckEditor.Appearance = Appearance5
        Me.TaxCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.TaxCheckEditor.BitAsociado = 0
        Me.TaxCheckEditor.BloquearEdicion = False
        Me.TaxCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "AlbaCUdSup", True))
        Me.TaxCheckEditor.Location = New System.Drawing.Point(19, 189)
        Me.TaxCheckEditor.Name = "AlbaCUdSupTellaNoEditorCheck"
        Me.TaxCheckEditor.Size = New System.Drawing.Size(25, 20)
        Me.TaxCheckEditor.TabIndex = 43
        '
        'AlbaCUdSupLabel
        '
        Me.AlbaCUdSupLabel.AutoSize = True
        Me.AlbaCUdSupLabel.BackColor = System.Drawing.Color.Transparent
        Me.AlbaCUdSupLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlbaCUdSupLabel.Location = New System.Drawing.Point(50, 189)
        Me.AlbaCUdSupLabel.Name = "AlbaCUdSupLabel"
        Me.AlbaCUdSupLabel.Size = New System.Drawing.Size(159, 15)
        Me.AlbaCUdSupLabel.TabIndex = 42
        Me.AlbaCUdSupLabel.Text = "Calcular la unidad superior"
        '
        'FicheroAlbaCCMtoEditorTexto
        '
        Me.FicheroAlbaCCMtoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroAlbaC", True))
        Me.FicheroAlbaCCMtoEditorTexto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroAlbaCCMtoEditorTexto.Location = New System.Drawing.Point(17, 258)
        Me.FicheroAlbaCCMtoEditorTexto.Name = "FicheroAlbaCCMtoEditorTexto"
        Me.FicheroAlbaCCMtoEditorTexto.Size = New System.Drawing.Size(308, 22)
        Me.FicheroAlbaCCMtoEditorTexto.TabIndex = 45
        '
        'FicheroAlbaCLabel
        '
        Me.FicheroAlbaCLabel.AutoSize = True
        Me.FicheroAlbaCLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroAlbaCLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroAlbaCLabel.Location = New System.Drawing.Point(17, 238)
        Me.FicheroAlbaCLabel.Name = "FicheroAlbaCLabel"
        Me.FicheroAlbaCLabel.Size = New System.Drawing.Size(192, 15)
        Me.FicheroAlbaCLabel.TabIndex = 44
        Me.FicheroAlbaCLabel.Text = "Fichero de Albaranes de Compra"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.ArtVendibleLabel)
        Me.GroupBox6.Controls.Add(Me.SellableCheckBox)
        Me.GroupBox6.Controls.Add(Me.ArtPrecioModifLabel)
        Me.GroupBox6.Controls.Add(Me.PriceCheckBox)
        Me.GroupBox6.Controls.Add(Me.ArtArticuloTPVLabel)
        Me.GroupBox6.Controls.Add(Me.PosArticleCheckBox)
        Me.GroupBox6.Controls.Add(Me.ArtInventariableLabel)
        Me.GroupBox6.Controls.Add(Me.InventoryCheckBox)
        Me.GroupBox6.Controls.Add(Me.ArtCrearDescrGrafLabel)
        Me.GroupBox6.Controls.Add(Me.IncludeCheckBox)
        Me.GroupBox6.Controls.Add(Me.ArtCrearDescrAbrevLabel)
        Me.GroupBox6.Controls.Add(Me.ArtCrearDescrAbrevCheckBox)
        Me.GroupBox6.Controls.Add(Me.SeparatorTextEditor)
        Me.GroupBox6.Controls.Add(Me.ArtCrearProveedorLabel)
        Me.GroupBox6.Controls.Add(Me.ArticleVatCheckEditor)
        Me.GroupBox6.Controls.Add(Me.ArtCrearIVAVLabel)
        Me.GroupBox6.Controls.Add(Me.ArtCrearIVAVCMtoEditorCheck)
        Me.GroupBox6.Controls.Add(Me.ArticleDescriptionCheck)
        Me.GroupBox6.Controls.Add(Me.TipoArticulosLabel)
        Me.GroupBox6.Controls.Add(Me.ImportModeOption)
        Me.GroupBox6.Controls.Add(Me.AlternativeSearchButton)
        Me.GroupBox6.Controls.Add(Me.ArtCrearIVALabel)
        Me.GroupBox6.Controls.Add(Me.ImportFlagEditor)
        Me.GroupBox6.Controls.Add(Me.ArtCrearFamiliaLabel)
        Me.GroupBox6.Controls.Add(Me.SalesCheckEditor)
        Me.GroupBox6.Controls.Add(Me.TopHintLabel)
        Me.GroupBox6.Controls.Add(Me.FicheroArticulosLabel)
        Me.GroupBox6.Controls.Add(Me.ArtCrearDepartamentoLabel)
        Me.GroupBox6.Controls.Add(Me.StockCheckEditor)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(356, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(434, 324)
        Me.GroupBox6.TabIndex = 51
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Artículos"
        '
        'ArtVendibleLabel
        '
        Me.ArtVendibleLabel.AutoSize = True
        Me.ArtVendibleLabel.Location = New System.Drawing.Point(49, 245)
        Me.ArtVendibleLabel.Name = "ArtVendibleLabel"
        Me.ArtVendibleLabel.Size = New System.Drawing.Size(146, 15)
        Me.ArtVendibleLabel.TabIndex = 44
        Me.ArtVendibleLabel.Text = "Marcar Artículo Vendible"
        '
        'SellableCheckBox
        '
        Me.SellableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "ArtVendible", True))
        Me.SellableCheckBox.Location = New System.Drawing.Point(20, 241)
        Me.SellableCheckBox.Name = "ArtVendibleCheckBox"
        Me.SellableCheckBox.Size = New System.Drawing.Size(28, 24)
        Me.SellableCheckBox.TabIndex = 45
        Me.SellableCheckBox.UseVisualStyleBackColor = True
        '
        'ArtPrecioModifLabel
        '
        Me.ArtPrecioModifLabel.AutoSize = True
        Me.ArtPrecioModifLabel.Location = New System.Drawing.Point(49, 226)
        Me.ArtPrecioModifLabel.Name = "ArtPrecioModifLabel"
        Me.ArtPrecioModifLabel.Size = New System.Drawing.Size(156, 15)
        Me.ArtPrecioModifLabel.TabIndex = 43
        Me.ArtPrecioModifLabel.Text = "Marcar Precio Modificable"
        '
        'PriceCheckBox
        '
        Me.PriceCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "ArtPrecioModif", True))
        Me.PriceCheckBox.Location = New System.Drawing.Point(20, 222)
        Me.PriceCheckBox.Name = "ArtPrecioModifCheckBox"
        Me.PriceCheckBox.Size = New System.Drawing.Size(25, 24)
        Me.PriceCheckBox.TabIndex = 44
        Me.PriceCheckBox.UseVisualStyleBackColor = True
        '
        'ArtArticuloTPVLabel
        '
        Me.ArtArticuloTPVLabel.AutoSize = True
        Me.ArtArticuloTPVLabel.Location = New System.Drawing.Point(49, 205)
        Me.ArtArticuloTPVLabel.Name = "ArtArticuloTPVLabel"
        Me.ArtArticuloTPVLabel.Size = New System.Drawing.Size(121, 15)
        Me.ArtArticuloTPVLabel.TabIndex = 42
        Me.ArtArticuloTPVLabel.Text = "Marcar Artículo TPV"
        '
        'PosArticleCheckBox
        '
        Me.PosArticleCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "ArtArticuloTPV", True))
        Me.PosArticleCheckBox.Location = New System.Drawing.Point(20, 202)
        Me.PosArticleCheckBox.Name = "ArtArticuloTPVCheckBox"
        Me.PosArticleCheckBox.Size = New System.Drawing.Size(25, 24)
        Me.PosArticleCheckBox.TabIndex = 43
        Me.PosArticleCheckBox.UseVisualStyleBackColor = True
        '
        'ArtInventariableLabel
        '
        Me.ArtInventariableLabel.AutoSize = True
        Me.ArtInventariableLabel.Location = New System.Drawing.Point(49, 183)
        Me.ArtInventariableLabel.Name = "ArtInventariableLabel"
        Me.ArtInventariableLabel.Size = New System.Drawing.Size(330, 15)
        Me.ArtInventariableLabel.TabIndex = 41
        Me.ArtInventariableLabel.Text = "Marcar Art. como Inventariable (sólo Importación Simple)"
        '
        'InventoryCheckBox
        '
        Me.InventoryCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "ArtInventariable", True))
        Me.InventoryCheckBox.Location = New System.Drawing.Point(20, 181)
        Me.InventoryCheckBox.Name = "ArtInventariableCheckBox"
        Me.InventoryCheckBox.Size = New System.Drawing.Size(30, 24)
        Me.InventoryCheckBox.TabIndex = 42
        '
        'ArtCrearDescrGrafLabel
        '
        Me.ArtCrearDescrGrafLabel.AutoSize = True
        Me.ArtCrearDescrGrafLabel.Location = New System.Drawing.Point(49, 163)
        Me.ArtCrearDescrGrafLabel.Name = "ArtCrearDescrGrafLabel"
        Me.ArtCrearDescrGrafLabel.Size = New System.Drawing.Size(298, 15)
        Me.ArtCrearDescrGrafLabel.TabIndex = 40
        Me.ArtCrearDescrGrafLabel.Text = "Crear Descripciones Gráficas con los primeros car."
        '
        'IncludeCheckBox
        '
        Me.IncludeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "ArtCrearDescrGraf", True))
        Me.IncludeCheckBox.Location = New System.Drawing.Point(20, 159)
        Me.IncludeCheckBox.Name = "ArtCrearDescrGrafCheckBox"
        Me.IncludeCheckBox.Size = New System.Drawing.Size(25, 24)
        Me.IncludeCheckBox.TabIndex = 41
        '
        'ArtCrearDescrAbrevLabel
        '
        Me.ArtCrearDescrAbrevLabel.AutoSize = True
        Me.ArtCrearDescrAbrevLabel.Location = New System.Drawing.Point(49, 143)
        Me.ArtCrearDescrAbrevLabel.Name = "ArtCrearDescrAbrevLabel"
        Me.ArtCrearDescrAbrevLabel.Size = New System.Drawing.Size(310, 15)
        Me.ArtCrearDescrAbrevLabel.TabIndex = 39
        Me.ArtCrearDescrAbrevLabel.Text = "Crear Descripción Abreviada con los primeros 10 car."
        '
        'ArtCrearDescrAbrevCheckBox
        '
        Me.ArtCrearDescrAbrevCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "ArtCrearDescrAbrev", True))
        Me.ArtCrearDescrAbrevCheckBox.Location = New System.Drawing.Point(20, 138)
        Me.ArtCrearDescrAbrevCheckBox.Name = "ArtCrearDescrAbrevCheckBox"
        Me.ArtCrearDescrAbrevCheckBox.Size = New System.Drawing.Size(23, 24)
        Me.ArtCrearDescrAbrevCheckBox.TabIndex = 40
        '
        'SeparatorTextEditor
        '
        Me.SeparatorTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroArticulos", True))
        Me.SeparatorTextEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparatorTextEditor.Location = New System.Drawing.Point(20, 282)
        Me.SeparatorTextEditor.Name = "FicheroArticulosTellaNoEditorTexto"
        Me.SeparatorTextEditor.Size = New System.Drawing.Size(301, 22)
        Me.SeparatorTextEditor.TabIndex = 37
        '
        'ArtCrearProveedorLabel
        '
        Me.ArtCrearProveedorLabel.AutoSize = True
        Me.ArtCrearProveedorLabel.Location = New System.Drawing.Point(49, 123)
        Me.ArtCrearProveedorLabel.Name = "ArtCrearProveedorLabel"
        Me.ArtCrearProveedorLabel.Size = New System.Drawing.Size(169, 15)
        Me.ArtCrearProveedorLabel.TabIndex = 38
        Me.ArtCrearProveedorLabel.Text = "Crear Proveedor si no existe"
        '
        'ArticleVatCheckEditor
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ArticleVatCheckEditor.Appearance = Appearance19
        Me.ArticleVatCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.ArticleVatCheckEditor.BitAsociado = 0
        Me.ArticleVatCheckEditor.BloquearEdicion = False
        Me.ArticleVatCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "ArtCrearProveedor", True))
        Me.ArticleVatCheckEditor.Location = New System.Drawing.Point(20, 118)
        Me.ArticleVatCheckEditor.Name = "ArtCrearProveedorTellaNoEditorCheck"
        Me.ArticleVatCheckEditor.Size = New System.Drawing.Size(19, 20)
        Me.ArticleVatCheckEditor.TabIndex = 39
        '
        'ArtCrearIVAVLabel
        '
        Me.ArtCrearIVAVLabel.AutoSize = True
        Me.ArtCrearIVAVLabel.Location = New System.Drawing.Point(49, 41)
        Me.ArtCrearIVAVLabel.Name = "ArtCrearIVAVLabel"
        Me.ArtCrearIVAVLabel.Size = New System.Drawing.Size(180, 15)
        Me.ArtCrearIVAVLabel.TabIndex = 37
        Me.ArtCrearIVAVLabel.Text = "Crear IVA de Venta si no existe"
        '
        'ArtCrearIVAVCMtoEditorCheck
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ArtCrearIVAVCMtoEditorCheck.Appearance = Appearance6
        Me.ArtCrearIVAVCMtoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ArtCrearIVAVCMtoEditorCheck.BitAsociado = 0
        Me.ArtCrearIVAVCMtoEditorCheck.BloquearEdicion = False
        Me.ArtCrearIVAVCMtoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "ArtCrearIVAV", True))
        Me.ArtCrearIVAVCMtoEditorCheck.Location = New System.Drawing.Point(20, 38)
        Me.ArtCrearIVAVCMtoEditorCheck.Name = "ArtCrearIVAVCMtoEditorCheck"
        Me.ArtCrearIVAVCMtoEditorCheck.Size = New System.Drawing.Size(26, 20)
        Me.ArtCrearIVAVCMtoEditorCheck.TabIndex = 38
        '
        'ArticleDescriptionCheck
        '
        Appearance23.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ArticleDescriptionCheck.Appearance = Appearance23
        Me.ArticleDescriptionCheck.BackColor = System.Drawing.Color.Transparent
        Me.ArticleDescriptionCheck.BitAsociado = 0
        Me.ArticleDescriptionCheck.BloquearEdicion = False
        Me.ArticleDescriptionCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "ArtCrearIVAC", True))
        Me.ArticleDescriptionCheck.Location = New System.Drawing.Point(20, 18)
        Me.ArticleDescriptionCheck.Name = "ArtCrearIVACCMtoEditorCheck"
        Me.ArticleDescriptionCheck.Size = New System.Drawing.Size(19, 20)
        Me.ArticleDescriptionCheck.TabIndex = 37
        '
        'TipoArticulosLabel
        '
        Me.TipoArticulosLabel.Location = New System.Drawing.Point(290, 18)
        Me.TipoArticulosLabel.Name = "TipoArticulosLabel"
        Me.TipoArticulosLabel.Size = New System.Drawing.Size(107, 35)
        Me.TipoArticulosLabel.TabIndex = 35
        Me.TipoArticulosLabel.Text = "Tipo Importación de Artículos"
        '
        'ImportModeOption
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ImportModeOption.Appearance = Appearance2
        Me.ImportModeOption.BackColor = System.Drawing.Color.Transparent
        Me.ImportModeOption.BloquearEdicion = False
        Me.ImportModeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ImportModeOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "TipoArticulos", True))
        Me.ImportModeOption.ItemAppearance = Appearance14
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "Simple"
        ValueListItem6.DataValue = 2
        ValueListItem6.DisplayText = "Completa"
        Me.ImportModeOption.Items.Add(ValueListItem5)
        Me.ImportModeOption.Items.Add(ValueListItem6)
        Me.ImportModeOption.ItemSpacingVertical = 10
        Me.ImportModeOption.Location = New System.Drawing.Point(293, 53)
        Me.ImportModeOption.Name = "TipoArticulosTellaNoEditorOption"
        Me.ImportModeOption.Size = New System.Drawing.Size(104, 47)
        Me.ImportModeOption.TabIndex = 36
        '
        'AlternativeSearchButton
        '
        Me.AlternativeSearchButton.CausesValidation = False
        Me.AlternativeSearchButton.Cfg01_ControlEnlace = Nothing
        Me.AlternativeSearchButton.Cfg02_TablaSQL = Nothing
        Me.AlternativeSearchButton.Cfg03_ColumnasSQL = "*"
        Me.AlternativeSearchButton.Cfg04_WhereSQL = ""
        Me.AlternativeSearchButton.Cfg05_OrderBySQL = ""
        Me.AlternativeSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.AlternativeSearchButton.Location = New System.Drawing.Point(327, 282)
        Me.AlternativeSearchButton.Name = "btn6"
        Me.AlternativeSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.AlternativeSearchButton.TabIndex = 14
        Me.AlternativeSearchButton.TabStop = False
        Me.AlternativeSearchButton.Text = "..."
        Me.AlternativeSearchButton.UseVisualStyleBackColor = True
        '
        'ArtCrearIVALabel
        '
        Me.ArtCrearIVALabel.AutoSize = True
        Me.ArtCrearIVALabel.BackColor = System.Drawing.Color.Transparent
        Me.ArtCrearIVALabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtCrearIVALabel.Location = New System.Drawing.Point(49, 18)
        Me.ArtCrearIVALabel.Name = "ArtCrearIVALabel"
        Me.ArtCrearIVALabel.Size = New System.Drawing.Size(193, 15)
        Me.ArtCrearIVALabel.TabIndex = 26
        Me.ArtCrearIVALabel.Text = "Crear IVA de Compra si no existe"
        '
        'ImportFlagEditor
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ImportFlagEditor.Appearance = Appearance3
        Me.ImportFlagEditor.BackColor = System.Drawing.Color.Transparent
        Me.ImportFlagEditor.BitAsociado = 0
        Me.ImportFlagEditor.BloquearEdicion = False
        Me.ImportFlagEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "ArtCrearFamilia", True))
        Me.ImportFlagEditor.Location = New System.Drawing.Point(20, 58)
        Me.ImportFlagEditor.Name = "ArtCrearFamiliaTellaNoEditorCheck"
        Me.ImportFlagEditor.Size = New System.Drawing.Size(25, 20)
        Me.ImportFlagEditor.TabIndex = 29
        '
        'ArtCrearFamiliaLabel
        '
        Me.ArtCrearFamiliaLabel.AutoSize = True
        Me.ArtCrearFamiliaLabel.BackColor = System.Drawing.Color.Transparent
        Me.ArtCrearFamiliaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtCrearFamiliaLabel.Location = New System.Drawing.Point(49, 63)
        Me.ArtCrearFamiliaLabel.Name = "ArtCrearFamiliaLabel"
        Me.ArtCrearFamiliaLabel.Size = New System.Drawing.Size(150, 15)
        Me.ArtCrearFamiliaLabel.TabIndex = 28
        Me.ArtCrearFamiliaLabel.Text = "Crear Familia si no existe"
        '
        'SalesCheckEditor
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SalesCheckEditor.Appearance = Appearance7
        Me.SalesCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.SalesCheckEditor.BitAsociado = 0
        Me.SalesCheckEditor.BloquearEdicion = False
        Me.SalesCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "ArtCrearSubfamilia", True))
        Me.SalesCheckEditor.Location = New System.Drawing.Point(20, 78)
        Me.SalesCheckEditor.Name = "ArtCrearSubfamiliaTellaNoEditorCheck"
        Me.SalesCheckEditor.Size = New System.Drawing.Size(25, 20)
        Me.SalesCheckEditor.TabIndex = 31
        '
        'TopHintLabel
        '
        Me.TopHintLabel.AutoSize = True
        Me.TopHintLabel.BackColor = System.Drawing.Color.Transparent
        Me.TopHintLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopHintLabel.Location = New System.Drawing.Point(49, 83)
        Me.TopHintLabel.Name = "ArtCrearSubfamiliaLabel"
        Me.TopHintLabel.Size = New System.Drawing.Size(170, 15)
        Me.TopHintLabel.TabIndex = 30
        Me.TopHintLabel.Text = "Crear Subfamilia si no existe"
        '
        'FicheroArticulosLabel
        '
        Me.FicheroArticulosLabel.AutoSize = True
        Me.FicheroArticulosLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroArticulosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroArticulosLabel.Location = New System.Drawing.Point(17, 264)
        Me.FicheroArticulosLabel.Name = "FicheroArticulosLabel"
        Me.FicheroArticulosLabel.Size = New System.Drawing.Size(120, 15)
        Me.FicheroArticulosLabel.TabIndex = 34
        Me.FicheroArticulosLabel.Text = "Fichero de Artículos"
        '
        'ArtCrearDepartamentoLabel
        '
        Me.ArtCrearDepartamentoLabel.AutoSize = True
        Me.ArtCrearDepartamentoLabel.BackColor = System.Drawing.Color.Transparent
        Me.ArtCrearDepartamentoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtCrearDepartamentoLabel.Location = New System.Drawing.Point(49, 103)
        Me.ArtCrearDepartamentoLabel.Name = "ArtCrearDepartamentoLabel"
        Me.ArtCrearDepartamentoLabel.Size = New System.Drawing.Size(191, 15)
        Me.ArtCrearDepartamentoLabel.TabIndex = 32
        Me.ArtCrearDepartamentoLabel.Text = "Crear Departamento si no existe"
        '
        'StockCheckEditor
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.StockCheckEditor.Appearance = Appearance8
        Me.StockCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.StockCheckEditor.BitAsociado = 0
        Me.StockCheckEditor.BloquearEdicion = False
        Me.StockCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "ArtCrearDepartamento", True))
        Me.StockCheckEditor.Location = New System.Drawing.Point(20, 98)
        Me.StockCheckEditor.Name = "ArtCrearDepartamentoTellaNoEditorCheck"
        Me.StockCheckEditor.Size = New System.Drawing.Size(25, 20)
        Me.StockCheckEditor.TabIndex = 33
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.DepartmentSearchButton)
        Me.GroupBox5.Controls.Add(Me.FicheroAlternativosLabel)
        Me.GroupBox5.Controls.Add(Me.ImportPathEditor)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(13, 529)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(336, 78)
        Me.GroupBox5.TabIndex = 50
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Códigos Alternativos"
        '
        'DepartmentSearchButton
        '
        Me.DepartmentSearchButton.CausesValidation = False
        Me.DepartmentSearchButton.Cfg01_ControlEnlace = Nothing
        Me.DepartmentSearchButton.Cfg02_TablaSQL = Nothing
        Me.DepartmentSearchButton.Cfg03_ColumnasSQL = "*"
        Me.DepartmentSearchButton.Cfg04_WhereSQL = ""
        Me.DepartmentSearchButton.Cfg05_OrderBySQL = ""
        Me.DepartmentSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.DepartmentSearchButton.Location = New System.Drawing.Point(300, 43)
        Me.DepartmentSearchButton.Name = "btn5"
        Me.DepartmentSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.DepartmentSearchButton.TabIndex = 14
        Me.DepartmentSearchButton.TabStop = False
        Me.DepartmentSearchButton.Text = "..."
        Me.DepartmentSearchButton.UseVisualStyleBackColor = True
        '
        'FicheroAlternativosLabel
        '
        Me.FicheroAlternativosLabel.AutoSize = True
        Me.FicheroAlternativosLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroAlternativosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroAlternativosLabel.Location = New System.Drawing.Point(17, 23)
        Me.FicheroAlternativosLabel.Name = "FicheroAlternativosLabel"
        Me.FicheroAlternativosLabel.Size = New System.Drawing.Size(186, 15)
        Me.FicheroAlternativosLabel.TabIndex = 24
        Me.FicheroAlternativosLabel.Text = "Fichero de Códigos Alternativos"
        '
        'ImportPathEditor
        '
        Me.ImportPathEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroAlternativos", True))
        Me.ImportPathEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportPathEditor.Location = New System.Drawing.Point(20, 43)
        Me.ImportPathEditor.Name = "FicheroAlternativosTellaNoEditorTexto"
        Me.ImportPathEditor.Size = New System.Drawing.Size(268, 22)
        Me.ImportPathEditor.TabIndex = 25
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.FourthSearchButton)
        Me.GroupBox4.Controls.Add(Me.ExportFlagEditor)
        Me.GroupBox4.Controls.Add(Me.DepartmentLabel)
        Me.GroupBox4.Controls.Add(Me.FicheroDepartamentosLabel)
        Me.GroupBox4.Controls.Add(Me.ImportTextEditor)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 417)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(337, 100)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Departamentos"
        '
        'FourthSearchButton
        '
        Me.FourthSearchButton.CausesValidation = False
        Me.FourthSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FourthSearchButton.Cfg02_TablaSQL = Nothing
        Me.FourthSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FourthSearchButton.Cfg04_WhereSQL = ""
        Me.FourthSearchButton.Cfg05_OrderBySQL = ""
        Me.FourthSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FourthSearchButton.Location = New System.Drawing.Point(300, 65)
        Me.FourthSearchButton.Name = "btn4"
        Me.FourthSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.FourthSearchButton.TabIndex = 14
        Me.FourthSearchButton.TabStop = False
        Me.FourthSearchButton.Text = "..."
        Me.FourthSearchButton.UseVisualStyleBackColor = True
        '
        'ExportFlagEditor
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ExportFlagEditor.Appearance = Appearance9
        Me.ExportFlagEditor.BackColor = System.Drawing.Color.Transparent
        Me.ExportFlagEditor.BitAsociado = 0
        Me.ExportFlagEditor.BloquearEdicion = False
        Me.ExportFlagEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "SobreDepartamentos", True))
        Me.ExportFlagEditor.Location = New System.Drawing.Point(20, 20)
        Me.ExportFlagEditor.Name = "SobreDepartamentosTellaNoEditorCheck"
        Me.ExportFlagEditor.Size = New System.Drawing.Size(23, 20)
        Me.ExportFlagEditor.TabIndex = 19
        '
        'DepartmentLabel
        '
        Me.DepartmentLabel.AutoSize = True
        Me.DepartmentLabel.BackColor = System.Drawing.Color.Transparent
        Me.DepartmentLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentLabel.Location = New System.Drawing.Point(50, 20)
        Me.DepartmentLabel.Name = "SobreDepartamentosLabel"
        Me.DepartmentLabel.Size = New System.Drawing.Size(255, 15)
        Me.DepartmentLabel.TabIndex = 18
        Me.DepartmentLabel.Text = "Sobreescribir Departamentos ya existentes"
        '
        'FicheroDepartamentosLabel
        '
        Me.FicheroDepartamentosLabel.AutoSize = True
        Me.FicheroDepartamentosLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroDepartamentosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroDepartamentosLabel.Location = New System.Drawing.Point(17, 45)
        Me.FicheroDepartamentosLabel.Name = "FicheroDepartamentosLabel"
        Me.FicheroDepartamentosLabel.Size = New System.Drawing.Size(157, 15)
        Me.FicheroDepartamentosLabel.TabIndex = 20
        Me.FicheroDepartamentosLabel.Text = "Fichero de Departamentos"
        '
        'ImportTextEditor
        '
        Me.ImportTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroDepartamentos", True))
        Me.ImportTextEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportTextEditor.Location = New System.Drawing.Point(20, 65)
        Me.ImportTextEditor.Name = "FicheroDepartamentosTellaNoEditorTexto"
        Me.ImportTextEditor.Size = New System.Drawing.Size(270, 22)
        Me.ImportTextEditor.TabIndex = 21
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.FamilySearchButton)
        Me.GroupBox3.Controls.Add(Me.ExportCheckEditor)
        Me.GroupBox3.Controls.Add(Me.SubfamilyLabel)
        Me.GroupBox3.Controls.Add(Me.FicheroSubfamiliasLabel)
        Me.GroupBox3.Controls.Add(Me.ExportTextEditor)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 308)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(337, 100)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Subfamilias"
        '
        'FamilySearchButton
        '
        Me.FamilySearchButton.CausesValidation = False
        Me.FamilySearchButton.Cfg01_ControlEnlace = Nothing
        Me.FamilySearchButton.Cfg02_TablaSQL = Nothing
        Me.FamilySearchButton.Cfg03_ColumnasSQL = "*"
        Me.FamilySearchButton.Cfg04_WhereSQL = ""
        Me.FamilySearchButton.Cfg05_OrderBySQL = ""
        Me.FamilySearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FamilySearchButton.Location = New System.Drawing.Point(300, 65)
        Me.FamilySearchButton.Name = "btn3"
        Me.FamilySearchButton.Size = New System.Drawing.Size(25, 22)
        Me.FamilySearchButton.TabIndex = 14
        Me.FamilySearchButton.TabStop = False
        Me.FamilySearchButton.Text = "..."
        Me.FamilySearchButton.UseVisualStyleBackColor = True
        '
        'ExportCheckEditor
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ExportCheckEditor.Appearance = Appearance13
        Me.ExportCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.ExportCheckEditor.BitAsociado = 0
        Me.ExportCheckEditor.BloquearEdicion = False
        Me.ExportCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "SobreSubfamilias", True))
        Me.ExportCheckEditor.Location = New System.Drawing.Point(20, 20)
        Me.ExportCheckEditor.Name = "SobreSubfamiliasTellaNoEditorCheck"
        Me.ExportCheckEditor.Size = New System.Drawing.Size(24, 20)
        Me.ExportCheckEditor.TabIndex = 15
        '
        'SubfamilyLabel
        '
        Me.SubfamilyLabel.AutoSize = True
        Me.SubfamilyLabel.BackColor = System.Drawing.Color.Transparent
        Me.SubfamilyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubfamilyLabel.Location = New System.Drawing.Point(50, 20)
        Me.SubfamilyLabel.Name = "SobreSubfamiliasLabel"
        Me.SubfamilyLabel.Size = New System.Drawing.Size(234, 15)
        Me.SubfamilyLabel.TabIndex = 14
        Me.SubfamilyLabel.Text = "Sobreescribir Subfamilias ya existentes"
        '
        'FicheroSubfamiliasLabel
        '
        Me.FicheroSubfamiliasLabel.AutoSize = True
        Me.FicheroSubfamiliasLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroSubfamiliasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroSubfamiliasLabel.Location = New System.Drawing.Point(17, 45)
        Me.FicheroSubfamiliasLabel.Name = "FicheroSubfamiliasLabel"
        Me.FicheroSubfamiliasLabel.Size = New System.Drawing.Size(136, 15)
        Me.FicheroSubfamiliasLabel.TabIndex = 16
        Me.FicheroSubfamiliasLabel.Text = "Fichero de Subfamilias"
        '
        'ExportTextEditor
        '
        Me.ExportTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroSubfamilias", True))
        Me.ExportTextEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportTextEditor.Location = New System.Drawing.Point(20, 65)
        Me.ExportTextEditor.Name = "FicheroSubfamiliasTellaNoEditorTexto"
        Me.ExportTextEditor.Size = New System.Drawing.Size(270, 22)
        Me.ExportTextEditor.TabIndex = 17
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.SubfamilySearchButton)
        Me.GroupBox2.Controls.Add(Me.ReportCheckEditor)
        Me.GroupBox2.Controls.Add(Me.SobreFamiliasLabel)
        Me.GroupBox2.Controls.Add(Me.FicheroFamiliasLabel)
        Me.GroupBox2.Controls.Add(Me.ExportNameEditor)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(13, 199)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(337, 100)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Familias"
        '
        'SubfamilySearchButton
        '
        Me.SubfamilySearchButton.CausesValidation = False
        Me.SubfamilySearchButton.Cfg01_ControlEnlace = Nothing
        Me.SubfamilySearchButton.Cfg02_TablaSQL = Nothing
        Me.SubfamilySearchButton.Cfg03_ColumnasSQL = "*"
        Me.SubfamilySearchButton.Cfg04_WhereSQL = ""
        Me.SubfamilySearchButton.Cfg05_OrderBySQL = ""
        Me.SubfamilySearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SubfamilySearchButton.Location = New System.Drawing.Point(300, 65)
        Me.SubfamilySearchButton.Name = "btn2"
        Me.SubfamilySearchButton.Size = New System.Drawing.Size(25, 22)
        Me.SubfamilySearchButton.TabIndex = 14
        Me.SubfamilySearchButton.TabStop = False
        Me.SubfamilySearchButton.Text = "..."
        Me.SubfamilySearchButton.UseVisualStyleBackColor = True
        '
        'ReportCheckEditor
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ReportCheckEditor.Appearance = Appearance20
        Me.ReportCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.ReportCheckEditor.BitAsociado = 0
        Me.ReportCheckEditor.BloquearEdicion = False
        Me.ReportCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "SobreFamilias", True))
        Me.ReportCheckEditor.Location = New System.Drawing.Point(20, 20)
        Me.ReportCheckEditor.Name = "SobreFamiliasTellaNoEditorCheck"
        Me.ReportCheckEditor.Size = New System.Drawing.Size(23, 20)
        Me.ReportCheckEditor.TabIndex = 11
        '
        'SobreFamiliasLabel
        '
        Me.SobreFamiliasLabel.AutoSize = True
        Me.SobreFamiliasLabel.BackColor = System.Drawing.Color.Transparent
        Me.SobreFamiliasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SobreFamiliasLabel.Location = New System.Drawing.Point(50, 20)
        Me.SobreFamiliasLabel.Name = "SobreFamiliasLabel"
        Me.SobreFamiliasLabel.Size = New System.Drawing.Size(214, 15)
        Me.SobreFamiliasLabel.TabIndex = 10
        Me.SobreFamiliasLabel.Text = "Sobreescribir Familias ya existentes"
        '
        'FicheroFamiliasLabel
        '
        Me.FicheroFamiliasLabel.AutoSize = True
        Me.FicheroFamiliasLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroFamiliasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroFamiliasLabel.Location = New System.Drawing.Point(17, 45)
        Me.FicheroFamiliasLabel.Name = "FicheroFamiliasLabel"
        Me.FicheroFamiliasLabel.Size = New System.Drawing.Size(116, 15)
        Me.FicheroFamiliasLabel.TabIndex = 12
        Me.FicheroFamiliasLabel.Text = "Fichero de Familias"
        '
        'ExportNameEditor
        '
        Me.ExportNameEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroFamilias", True))
        Me.ExportNameEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportNameEditor.Location = New System.Drawing.Point(20, 65)
        Me.ExportNameEditor.Name = "FicheroFamiliasTellaNoEditorTexto"
        Me.ExportNameEditor.Size = New System.Drawing.Size(270, 22)
        Me.ExportNameEditor.TabIndex = 13
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.RapportLabel)
        Me.GroupBox1.Controls.Add(Me.RapportTellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.ReportTextEditor)
        Me.GroupBox1.Controls.Add(Me.FicheroRapportLabel)
        Me.GroupBox1.Controls.Add(Me.FirstSearchButton)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 90)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(338, 100)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Rapport"
        '
        'RapportLabel
        '
        Me.RapportLabel.AutoSize = True
        Me.RapportLabel.BackColor = System.Drawing.Color.Transparent
        Me.RapportLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RapportLabel.Location = New System.Drawing.Point(50, 20)
        Me.RapportLabel.Name = "RapportLabel"
        Me.RapportLabel.Size = New System.Drawing.Size(172, 15)
        Me.RapportLabel.TabIndex = 6
        Me.RapportLabel.Text = "Crear Rapport de Incidencias"
        '
        'RapportTellaNoEditorCheck
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Me.RapportTellaNoEditorCheck.Appearance = Appearance16
        Me.RapportTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.RapportTellaNoEditorCheck.BitAsociado = 0
        Me.RapportTellaNoEditorCheck.BloquearEdicion = False
        Me.RapportTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "Rapport", True))
        Me.RapportTellaNoEditorCheck.Location = New System.Drawing.Point(20, 20)
        Me.RapportTellaNoEditorCheck.Name = "RapportTellaNoEditorCheck"
        Me.RapportTellaNoEditorCheck.Size = New System.Drawing.Size(24, 20)
        Me.RapportTellaNoEditorCheck.TabIndex = 7
        '
        'ReportTextEditor
        '
        Me.ReportTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroRapport", True))
        Me.ReportTextEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportTextEditor.Location = New System.Drawing.Point(20, 65)
        Me.ReportTextEditor.Name = "FicheroRapportTellaNoEditorTexto"
        Me.ReportTextEditor.Size = New System.Drawing.Size(270, 22)
        Me.ReportTextEditor.TabIndex = 9
        '
        'FicheroRapportLabel
        '
        Me.FicheroRapportLabel.AutoSize = True
        Me.FicheroRapportLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroRapportLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroRapportLabel.Location = New System.Drawing.Point(17, 45)
        Me.FicheroRapportLabel.Name = "FicheroRapportLabel"
        Me.FicheroRapportLabel.Size = New System.Drawing.Size(114, 15)
        Me.FicheroRapportLabel.TabIndex = 8
        Me.FicheroRapportLabel.Text = "Fichero de Rapport"
        '
        'FirstSearchButton
        '
        Me.FirstSearchButton.CausesValidation = False
        Me.FirstSearchButton.Cfg01_ControlEnlace = Nothing
        Me.FirstSearchButton.Cfg02_TablaSQL = Nothing
        Me.FirstSearchButton.Cfg03_ColumnasSQL = "*"
        Me.FirstSearchButton.Cfg04_WhereSQL = ""
        Me.FirstSearchButton.Cfg05_OrderBySQL = ""
        Me.FirstSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.FirstSearchButton.Location = New System.Drawing.Point(300, 65)
        Me.FirstSearchButton.Name = "btn1"
        Me.FirstSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.FirstSearchButton.TabIndex = 4
        Me.FirstSearchButton.TabStop = False
        Me.FirstSearchButton.Text = "..."
        Me.FirstSearchButton.UseVisualStyleBackColor = True
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(3, 0)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(61, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 5
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        Me.CodigoTellaNoEditorNumerico.Visible = False
        '
        'SearchTabPage
        '
        Me.SearchTabPage.Controls.Add(Me.GroupBox15)
        Me.SearchTabPage.Controls.Add(Me.GroupBox14)
        Me.SearchTabPage.Controls.Add(Me.GroupBox13)
        Me.SearchTabPage.Controls.Add(Me.ImportPanelGroupBox)
        Me.SearchTabPage.Controls.Add(Me.GroupBox12)
        Me.SearchTabPage.Controls.Add(Me.SupplierGroupBox)
        Me.SearchTabPage.Controls.Add(Me.GroupBox10)
        Me.SearchTabPage.Controls.Add(Me.GroupBox9)
        Me.SearchTabPage.Location = New System.Drawing.Point(1, 23)
        Me.SearchTabPage.Name = "UltraTabPageControl4"
        Me.SearchTabPage.Size = New System.Drawing.Size(787, 621)
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox15.Controls.Add(Me.FicheroSITyCTextBox)
        Me.GroupBox15.Controls.Add(Me.SICrearAlmacenTyCLabel)
        Me.GroupBox15.Controls.Add(Me.ProductCheckBox)
        Me.GroupBox15.Controls.Add(Me.FamilySearchButton2)
        Me.GroupBox15.Controls.Add(Me.Label8)
        Me.GroupBox15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(366, 508)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(346, 102)
        Me.GroupBox15.TabIndex = 63
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Stock Inicial de Talla y Color"
        '
        'SICrearAlmacenTyCLabel
        '
        Me.SICrearAlmacenTyCLabel.AutoSize = True
        Me.SICrearAlmacenTyCLabel.Location = New System.Drawing.Point(52, 24)
        Me.SICrearAlmacenTyCLabel.Name = "SICrearAlmacenTyCLabel"
        Me.SICrearAlmacenTyCLabel.Size = New System.Drawing.Size(160, 15)
        Me.SICrearAlmacenTyCLabel.TabIndex = 25
        Me.SICrearAlmacenTyCLabel.Text = "Crear Almacén si no existe"
        '
        'ProductCheckBox
        '
        Me.ProductCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "SICrearAlmacenTyC", True))
        Me.ProductCheckBox.Location = New System.Drawing.Point(23, 20)
        Me.ProductCheckBox.Name = "SICrearAlmacenTyCCheckBox"
        Me.ProductCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.ProductCheckBox.TabIndex = 26
        '
        'FamilySearchButton2
        '
        Me.FamilySearchButton2.CausesValidation = False
        Me.FamilySearchButton2.Cfg01_ControlEnlace = Nothing
        Me.FamilySearchButton2.Cfg02_TablaSQL = Nothing
        Me.FamilySearchButton2.Cfg03_ColumnasSQL = "*"
        Me.FamilySearchButton2.Cfg04_WhereSQL = ""
        Me.FamilySearchButton2.Cfg05_OrderBySQL = ""
        Me.FamilySearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.FamilySearchButton2.Location = New System.Drawing.Point(300, 71)
        Me.FamilySearchButton2.Name = "btn15"
        Me.FamilySearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.FamilySearchButton2.TabIndex = 14
        Me.FamilySearchButton2.TabStop = False
        Me.FamilySearchButton2.Text = "..."
        Me.FamilySearchButton2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(17, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(226, 15)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Fichero de Stock Inicial de Talla y Color"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.FicheroArticulosTyCTextBox)
        Me.GroupBox14.Controls.Add(Label18)
        Me.GroupBox14.Controls.Add(Me.ArtTyCCrearDepartamentoCheckBox)
        Me.GroupBox14.Controls.Add(Label17)
        Me.GroupBox14.Controls.Add(Me.ArtTyCCrearSubfamiliaCheckBox)
        Me.GroupBox14.Controls.Add(Label16)
        Me.GroupBox14.Controls.Add(Me.ArtTyCCrearFamiliaCheckBox)
        Me.GroupBox14.Controls.Add(Label15)
        Me.GroupBox14.Controls.Add(Me.ArtTyCCrearProveedorCheckBox)
        Me.GroupBox14.Controls.Add(Label20)
        Me.GroupBox14.Controls.Add(Me.ArtTyCCrearIVAVCheckBox)
        Me.GroupBox14.Controls.Add(Label19)
        Me.GroupBox14.Controls.Add(Me.VatCheckBox)
        Me.GroupBox14.Controls.Add(Label21)
        Me.GroupBox14.Controls.Add(Me.SupplierSearchButton2)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(366, 286)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(345, 221)
        Me.GroupBox14.TabIndex = 57
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Artículos de Talla y Color (Importación Inicial)"
        '
        'ArtTyCCrearDepartamentoCheckBox
        '
        Me.ArtTyCCrearDepartamentoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "ArtTyCCrearDepartamento", True))
        Me.ArtTyCCrearDepartamentoCheckBox.Location = New System.Drawing.Point(20, 137)
        Me.ArtTyCCrearDepartamentoCheckBox.Name = "ArtTyCCrearDepartamentoCheckBox"
        Me.ArtTyCCrearDepartamentoCheckBox.Size = New System.Drawing.Size(24, 24)
        Me.ArtTyCCrearDepartamentoCheckBox.TabIndex = 14
        '
        'ArtTyCCrearSubfamiliaCheckBox
        '
        Me.ArtTyCCrearSubfamiliaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "ArtTyCCrearSubfamilia", True))
        Me.ArtTyCCrearSubfamiliaCheckBox.Location = New System.Drawing.Point(20, 114)
        Me.ArtTyCCrearSubfamiliaCheckBox.Name = "ArtTyCCrearSubfamiliaCheckBox"
        Me.ArtTyCCrearSubfamiliaCheckBox.Size = New System.Drawing.Size(24, 24)
        Me.ArtTyCCrearSubfamiliaCheckBox.TabIndex = 12
        '
        'ArtTyCCrearFamiliaCheckBox
        '
        Me.ArtTyCCrearFamiliaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "ArtTyCCrearFamilia", True))
        Me.ArtTyCCrearFamiliaCheckBox.Location = New System.Drawing.Point(20, 90)
        Me.ArtTyCCrearFamiliaCheckBox.Name = "ArtTyCCrearFamiliaCheckBox"
        Me.ArtTyCCrearFamiliaCheckBox.Size = New System.Drawing.Size(24, 24)
        Me.ArtTyCCrearFamiliaCheckBox.TabIndex = 10
        '
        'ArtTyCCrearProveedorCheckBox
        '
        Me.ArtTyCCrearProveedorCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "ArtTyCCrearProveedor", True))
        Me.ArtTyCCrearProveedorCheckBox.Location = New System.Drawing.Point(20, 67)
        Me.ArtTyCCrearProveedorCheckBox.Name = "ArtTyCCrearProveedorCheckBox"
        Me.ArtTyCCrearProveedorCheckBox.Size = New System.Drawing.Size(24, 24)
        Me.ArtTyCCrearProveedorCheckBox.TabIndex = 8
        '
        'ArtTyCCrearIVAVCheckBox
        '
        Me.ArtTyCCrearIVAVCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "ArtTyCCrearIVAV", True))
        Me.ArtTyCCrearIVAVCheckBox.Location = New System.Drawing.Point(20, 42)
        Me.ArtTyCCrearIVAVCheckBox.Name = "ArtTyCCrearIVAVCheckBox"
        Me.ArtTyCCrearIVAVCheckBox.Size = New System.Drawing.Size(24, 24)
        Me.ArtTyCCrearIVAVCheckBox.TabIndex = 7
        '
        'VatCheckBox
        '
        Me.VatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "ArtTyCCrearIVAC", True))
        Me.VatCheckBox.Location = New System.Drawing.Point(20, 18)
        Me.VatCheckBox.Name = "ArtTyCCrearIVACCheckBox"
        Me.VatCheckBox.Size = New System.Drawing.Size(24, 24)
        Me.VatCheckBox.TabIndex = 6
        '
        'SupplierSearchButton2
        '
        Me.SupplierSearchButton2.CausesValidation = False
        Me.SupplierSearchButton2.Cfg01_ControlEnlace = Nothing
        Me.SupplierSearchButton2.Cfg02_TablaSQL = Nothing
        Me.SupplierSearchButton2.Cfg03_ColumnasSQL = "*"
        Me.SupplierSearchButton2.Cfg04_WhereSQL = ""
        Me.SupplierSearchButton2.Cfg05_OrderBySQL = ""
        Me.SupplierSearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.SupplierSearchButton2.Location = New System.Drawing.Point(300, 186)
        Me.SupplierSearchButton2.Name = "btn14"
        Me.SupplierSearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.SupplierSearchButton2.TabIndex = 4
        Me.SupplierSearchButton2.TabStop = False
        Me.SupplierSearchButton2.Text = "..."
        Me.SupplierSearchButton2.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.FicheroPoblacionesTellaNoEditorTexto)
        Me.GroupBox13.Controls.Add(Me.StockCheckBox)
        Me.GroupBox13.Controls.Add(Me.ArticleSearchButton2)
        Me.GroupBox13.Controls.Add(Me.Label6)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(12, 491)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(338, 119)
        Me.GroupBox13.TabIndex = 62
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Poblaciones"
        '
        'FicheroPoblacionesTellaNoEditorTexto
        '
        Me.FicheroPoblacionesTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroPoblaciones", True))
        Me.FicheroPoblacionesTellaNoEditorTexto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroPoblacionesTellaNoEditorTexto.Location = New System.Drawing.Point(20, 74)
        Me.FicheroPoblacionesTellaNoEditorTexto.Name = "FicheroPoblacionesTellaNoEditorTexto"
        Me.FicheroPoblacionesTellaNoEditorTexto.Size = New System.Drawing.Size(268, 22)
        Me.FicheroPoblacionesTellaNoEditorTexto.TabIndex = 26
        '
        'StockCheckBox
        '
        Me.StockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "SobrePoblaciones", True))
        Me.StockCheckBox.Location = New System.Drawing.Point(20, 26)
        Me.StockCheckBox.Name = "SobrePoblacionesCheckBox"
        Me.StockCheckBox.Size = New System.Drawing.Size(305, 24)
        Me.StockCheckBox.TabIndex = 25
        Me.StockCheckBox.Text = "Sobreescribir Poblaciones ya existentes"
        '
        'ArticleSearchButton2
        '
        Me.ArticleSearchButton2.CausesValidation = False
        Me.ArticleSearchButton2.Cfg01_ControlEnlace = Nothing
        Me.ArticleSearchButton2.Cfg02_TablaSQL = Nothing
        Me.ArticleSearchButton2.Cfg03_ColumnasSQL = "*"
        Me.ArticleSearchButton2.Cfg04_WhereSQL = ""
        Me.ArticleSearchButton2.Cfg05_OrderBySQL = ""
        Me.ArticleSearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.ArticleSearchButton2.Location = New System.Drawing.Point(300, 76)
        Me.ArticleSearchButton2.Name = "btn13"
        Me.ArticleSearchButton2.Size = New System.Drawing.Size(25, 22)
        Me.ArticleSearchButton2.TabIndex = 14
        Me.ArticleSearchButton2.TabStop = False
        Me.ArticleSearchButton2.Text = "..."
        Me.ArticleSearchButton2.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(17, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(139, 15)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Fichero de Poblaciones"
        '
        'ImportPanelGroupBox
        '
        Me.ImportPanelGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.ImportPanelGroupBox.Controls.Add(Me.ImportFlagCheck)
        Me.ImportPanelGroupBox.Controls.Add(Me.ImportSearchButton)
        Me.ImportPanelGroupBox.Controls.Add(Me.Label7)
        Me.ImportPanelGroupBox.Controls.Add(Me.ImportNameEditor)
        Me.ImportPanelGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportPanelGroupBox.Location = New System.Drawing.Point(366, 27)
        Me.ImportPanelGroupBox.Name = "gp_puntos"
        Me.ImportPanelGroupBox.Size = New System.Drawing.Size(345, 97)
        Me.ImportPanelGroupBox.TabIndex = 57
        Me.ImportPanelGroupBox.TabStop = False
        Me.ImportPanelGroupBox.Text = "Puntos"
        '
        'ImportFlagCheck
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ImportFlagCheck.Appearance = Appearance21
        Me.ImportFlagCheck.BackColor = System.Drawing.Color.Transparent
        Me.ImportFlagCheck.BitAsociado = 0
        Me.ImportFlagCheck.BloquearEdicion = False
        Me.ImportFlagCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "SobrePuntos", True))
        Me.ImportFlagCheck.Location = New System.Drawing.Point(20, 18)
        Me.ImportFlagCheck.Name = "chk_sobrepuntos"
        Me.ImportFlagCheck.Size = New System.Drawing.Size(164, 20)
        Me.ImportFlagCheck.TabIndex = 61
        Me.ImportFlagCheck.Text = "Sobreescribir Puntos"
        '
        'ImportSearchButton
        '
        Me.ImportSearchButton.CausesValidation = False
        Me.ImportSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ImportSearchButton.Cfg02_TablaSQL = Nothing
        Me.ImportSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ImportSearchButton.Cfg04_WhereSQL = ""
        Me.ImportSearchButton.Cfg05_OrderBySQL = ""
        Me.ImportSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ImportSearchButton.Location = New System.Drawing.Point(296, 64)
        Me.ImportSearchButton.Name = "btn12"
        Me.ImportSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.ImportSearchButton.TabIndex = 14
        Me.ImportSearchButton.TabStop = False
        Me.ImportSearchButton.Text = "..."
        Me.ImportSearchButton.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(17, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 15)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Fichero de Puntos"
        '
        'ImportNameEditor
        '
        Me.ImportNameEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroPuntos", True))
        Me.ImportNameEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportNameEditor.Location = New System.Drawing.Point(20, 63)
        Me.ImportNameEditor.Name = "txt_ficheropuntos"
        Me.ImportNameEditor.Size = New System.Drawing.Size(270, 22)
        Me.ImportNameEditor.TabIndex = 25
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.FicheroClientesSDOCMtoEditorTexto)
        Me.GroupBox12.Controls.Add(Me.Label3)
        Me.GroupBox12.Controls.Add(Me.ClientesSDOCrearCPCMtoEditorCheck)
        Me.GroupBox12.Controls.Add(Me.ClientesSDOCrearCalleTellaNoEditorCheck)
        Me.GroupBox12.Controls.Add(Me.ClientCheckEditor)
        Me.GroupBox12.Controls.Add(Me.Label1)
        Me.GroupBox12.Controls.Add(Me.Label2)
        Me.GroupBox12.Controls.Add(Me.Label4)
        Me.GroupBox12.Controls.Add(Me.SeparatorSearchButton)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(366, 130)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(345, 150)
        Me.GroupBox12.TabIndex = 48
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Clientes de Servicio a Domicilio"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(46, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 15)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "Crear Calle si no existe"
        '
        'ClientesSDOCrearCPCMtoEditorCheck
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ClientesSDOCrearCPCMtoEditorCheck.Appearance = Appearance12
        Me.ClientesSDOCrearCPCMtoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ClientesSDOCrearCPCMtoEditorCheck.BitAsociado = 0
        Me.ClientesSDOCrearCPCMtoEditorCheck.BloquearEdicion = False
        Me.ClientesSDOCrearCPCMtoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "ClientesSDOCrearCP", True))
        Me.ClientesSDOCrearCPCMtoEditorCheck.Location = New System.Drawing.Point(20, 49)
        Me.ClientesSDOCrearCPCMtoEditorCheck.Name = "ClientesSDOCrearCPCMtoEditorCheck"
        Me.ClientesSDOCrearCPCMtoEditorCheck.Size = New System.Drawing.Size(23, 20)
        Me.ClientesSDOCrearCPCMtoEditorCheck.TabIndex = 57
        '
        'ClientesSDOCrearCalleTellaNoEditorCheck
        '
        Appearance22.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ClientesSDOCrearCalleTellaNoEditorCheck.Appearance = Appearance22
        Me.ClientesSDOCrearCalleTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ClientesSDOCrearCalleTellaNoEditorCheck.BitAsociado = 0
        Me.ClientesSDOCrearCalleTellaNoEditorCheck.BloquearEdicion = False
        Me.ClientesSDOCrearCalleTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "ClientesSDOCrearCalle", True))
        Me.ClientesSDOCrearCalleTellaNoEditorCheck.Location = New System.Drawing.Point(20, 70)
        Me.ClientesSDOCrearCalleTellaNoEditorCheck.Name = "ClientesSDOCrearCalleTellaNoEditorCheck"
        Me.ClientesSDOCrearCalleTellaNoEditorCheck.Size = New System.Drawing.Size(20, 20)
        Me.ClientesSDOCrearCalleTellaNoEditorCheck.TabIndex = 57
        '
        'ClientCheckEditor
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ClientCheckEditor.Appearance = Appearance15
        Me.ClientCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.ClientCheckEditor.BitAsociado = 0
        Me.ClientCheckEditor.BloquearEdicion = False
        Me.ClientCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "SobreClientesSDO", True))
        Me.ClientCheckEditor.Location = New System.Drawing.Point(20, 27)
        Me.ClientCheckEditor.Name = "SobreClientesSDOCMtoEditorCheck"
        Me.ClientCheckEditor.Size = New System.Drawing.Size(22, 20)
        Me.ClientCheckEditor.TabIndex = 59
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 15)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Fichero de Clientes"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(46, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Crear Código Postal si no existe"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(46, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(213, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Sobreescribir Clientes ya existentes"
        '
        'SeparatorSearchButton
        '
        Me.SeparatorSearchButton.CausesValidation = False
        Me.SeparatorSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SeparatorSearchButton.Cfg02_TablaSQL = Nothing
        Me.SeparatorSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SeparatorSearchButton.Cfg04_WhereSQL = ""
        Me.SeparatorSearchButton.Cfg05_OrderBySQL = ""
        Me.SeparatorSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SeparatorSearchButton.Location = New System.Drawing.Point(300, 112)
        Me.SeparatorSearchButton.Name = "btn11"
        Me.SeparatorSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.SeparatorSearchButton.TabIndex = 4
        Me.SeparatorSearchButton.TabStop = False
        Me.SeparatorSearchButton.Text = "..."
        Me.SeparatorSearchButton.UseVisualStyleBackColor = True
        '
        'SupplierGroupBox
        '
        Me.SupplierGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.SupplierGroupBox.Controls.Add(Me.SupplierSearchButton)
        Me.SupplierGroupBox.Controls.Add(Me.SobreCamarerosTellaNoEditorCheck)
        Me.SupplierGroupBox.Controls.Add(Me.ReportNameEditor)
        Me.SupplierGroupBox.Controls.Add(Me.FicheroCamarerosLabel)
        Me.SupplierGroupBox.Controls.Add(Me.ReportPrintCheck)
        Me.SupplierGroupBox.Controls.Add(Me.FileHintLabel)
        Me.SupplierGroupBox.Controls.Add(Me.CodeHintLabel)
        Me.SupplierGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierGroupBox.Location = New System.Drawing.Point(12, 348)
        Me.SupplierGroupBox.Name = "GroupBox11"
        Me.SupplierGroupBox.Size = New System.Drawing.Size(338, 131)
        Me.SupplierGroupBox.TabIndex = 56
        Me.SupplierGroupBox.TabStop = False
        Me.SupplierGroupBox.Text = "Empleados"
        '
        'SupplierSearchButton
        '
        Me.SupplierSearchButton.CausesValidation = False
        Me.SupplierSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SupplierSearchButton.Cfg02_TablaSQL = Nothing
        Me.SupplierSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SupplierSearchButton.Cfg04_WhereSQL = ""
        Me.SupplierSearchButton.Cfg05_OrderBySQL = ""
        Me.SupplierSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SupplierSearchButton.Location = New System.Drawing.Point(300, 92)
        Me.SupplierSearchButton.Name = "btn10"
        Me.SupplierSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.SupplierSearchButton.TabIndex = 4
        Me.SupplierSearchButton.TabStop = False
        Me.SupplierSearchButton.Text = "..."
        Me.SupplierSearchButton.UseVisualStyleBackColor = True
        '
        'SobreCamarerosTellaNoEditorCheck
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SobreCamarerosTellaNoEditorCheck.Appearance = Appearance26
        Me.SobreCamarerosTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.SobreCamarerosTellaNoEditorCheck.BitAsociado = 0
        Me.SobreCamarerosTellaNoEditorCheck.BloquearEdicion = False
        Me.SobreCamarerosTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "SobreCamareros", True))
        Me.SobreCamarerosTellaNoEditorCheck.Location = New System.Drawing.Point(20, 20)
        Me.SobreCamarerosTellaNoEditorCheck.Name = "SobreCamarerosTellaNoEditorCheck"
        Me.SobreCamarerosTellaNoEditorCheck.Size = New System.Drawing.Size(19, 20)
        Me.SobreCamarerosTellaNoEditorCheck.TabIndex = 52
        '
        'ReportNameEditor
        '
        Me.ReportNameEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroCamareros", True))
        Me.ReportNameEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportNameEditor.Location = New System.Drawing.Point(20, 90)
        Me.ReportNameEditor.Name = "FicheroCamarerosTellaNoEditorTexto"
        Me.ReportNameEditor.Size = New System.Drawing.Size(268, 22)
        Me.ReportNameEditor.TabIndex = 54
        '
        'FicheroCamarerosLabel
        '
        Me.FicheroCamarerosLabel.AutoSize = True
        Me.FicheroCamarerosLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroCamarerosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroCamarerosLabel.Location = New System.Drawing.Point(17, 72)
        Me.FicheroCamarerosLabel.Name = "FicheroCamarerosLabel"
        Me.FicheroCamarerosLabel.Size = New System.Drawing.Size(132, 15)
        Me.FicheroCamarerosLabel.TabIndex = 53
        Me.FicheroCamarerosLabel.Text = "Fichero de Empleados"
        '
        'ReportPrintCheck
        '
        Appearance28.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ReportPrintCheck.Appearance = Appearance28
        Me.ReportPrintCheck.BackColor = System.Drawing.Color.Transparent
        Me.ReportPrintCheck.BitAsociado = 0
        Me.ReportPrintCheck.BloquearEdicion = False
        Me.ReportPrintCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "CamCrearCP", True))
        Me.ReportPrintCheck.Location = New System.Drawing.Point(20, 40)
        Me.ReportPrintCheck.Name = "CamCrearCPCMtoEditorCheck"
        Me.ReportPrintCheck.Size = New System.Drawing.Size(21, 20)
        Me.ReportPrintCheck.TabIndex = 53
        '
        'FileHintLabel
        '
        Me.FileHintLabel.AutoSize = True
        Me.FileHintLabel.BackColor = System.Drawing.Color.Transparent
        Me.FileHintLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileHintLabel.Location = New System.Drawing.Point(48, 20)
        Me.FileHintLabel.Name = "SobreCamarerosLabel"
        Me.FileHintLabel.Size = New System.Drawing.Size(230, 15)
        Me.FileHintLabel.TabIndex = 51
        Me.FileHintLabel.Text = "Sobreescribir Empleados ya existentes"
        '
        'CodeHintLabel
        '
        Me.CodeHintLabel.AutoSize = True
        Me.CodeHintLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodeHintLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeHintLabel.Location = New System.Drawing.Point(46, 40)
        Me.CodeHintLabel.Name = "CamCrearCPLabel"
        Me.CodeHintLabel.Size = New System.Drawing.Size(188, 15)
        Me.CodeHintLabel.TabIndex = 52
        Me.CodeHintLabel.Text = "Crear Código Postal si no existe"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.ArticleSearchButton)
        Me.GroupBox10.Controls.Add(Me.SobreProveedoresTellaNoEditorCheck)
        Me.GroupBox10.Controls.Add(Me.ProvCrearCPCMtoEditorCheck)
        Me.GroupBox10.Controls.Add(Me.SupplierCheckEditor)
        Me.GroupBox10.Controls.Add(Me.SectionHintLabel)
        Me.GroupBox10.Controls.Add(Me.ValueHintLabel)
        Me.GroupBox10.Controls.Add(Me.ProviderHintLabel)
        Me.GroupBox10.Controls.Add(Me.FicheroProveedoresLabel)
        Me.GroupBox10.Controls.Add(Me.SupplierTextEditor)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(12, 183)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(338, 150)
        Me.GroupBox10.TabIndex = 55
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Proveedores"
        '
        'ArticleSearchButton
        '
        Me.ArticleSearchButton.CausesValidation = False
        Me.ArticleSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ArticleSearchButton.Cfg02_TablaSQL = Nothing
        Me.ArticleSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ArticleSearchButton.Cfg04_WhereSQL = ""
        Me.ArticleSearchButton.Cfg05_OrderBySQL = ""
        Me.ArticleSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ArticleSearchButton.Location = New System.Drawing.Point(300, 112)
        Me.ArticleSearchButton.Name = "btn9"
        Me.ArticleSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.ArticleSearchButton.TabIndex = 4
        Me.ArticleSearchButton.TabStop = False
        Me.ArticleSearchButton.Text = "..."
        Me.ArticleSearchButton.UseVisualStyleBackColor = True
        '
        'SobreProveedoresTellaNoEditorCheck
        '
        Appearance29.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SobreProveedoresTellaNoEditorCheck.Appearance = Appearance29
        Me.SobreProveedoresTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.SobreProveedoresTellaNoEditorCheck.BitAsociado = 0
        Me.SobreProveedoresTellaNoEditorCheck.BloquearEdicion = False
        Me.SobreProveedoresTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "SobreProveedores", True))
        Me.SobreProveedoresTellaNoEditorCheck.Location = New System.Drawing.Point(20, 20)
        Me.SobreProveedoresTellaNoEditorCheck.Name = "SobreProveedoresTellaNoEditorCheck"
        Me.SobreProveedoresTellaNoEditorCheck.Size = New System.Drawing.Size(21, 20)
        Me.SobreProveedoresTellaNoEditorCheck.TabIndex = 48
        '
        'ProvCrearCPCMtoEditorCheck
        '
        Appearance30.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ProvCrearCPCMtoEditorCheck.Appearance = Appearance30
        Me.ProvCrearCPCMtoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ProvCrearCPCMtoEditorCheck.BitAsociado = 0
        Me.ProvCrearCPCMtoEditorCheck.BloquearEdicion = False
        Me.ProvCrearCPCMtoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "ProvCrearCP", True))
        Me.ProvCrearCPCMtoEditorCheck.Location = New System.Drawing.Point(20, 40)
        Me.ProvCrearCPCMtoEditorCheck.Name = "ProvCrearCPCMtoEditorCheck"
        Me.ProvCrearCPCMtoEditorCheck.Size = New System.Drawing.Size(20, 20)
        Me.ProvCrearCPCMtoEditorCheck.TabIndex = 49
        '
        'SupplierCheckEditor
        '
        Appearance35.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SupplierCheckEditor.Appearance = Appearance35
        Me.SupplierCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.SupplierCheckEditor.BitAsociado = 0
        Me.SupplierCheckEditor.BloquearEdicion = False
        Me.SupplierCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "ProvCrearFP", True))
        Me.SupplierCheckEditor.Location = New System.Drawing.Point(20, 60)
        Me.SupplierCheckEditor.Name = "ProvCrearFPCMtoEditorCheck"
        Me.SupplierCheckEditor.Size = New System.Drawing.Size(22, 20)
        Me.SupplierCheckEditor.TabIndex = 50
        '
        'SectionHintLabel
        '
        Me.SectionHintLabel.AutoSize = True
        Me.SectionHintLabel.BackColor = System.Drawing.Color.Transparent
        Me.SectionHintLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionHintLabel.Location = New System.Drawing.Point(48, 20)
        Me.SectionHintLabel.Name = "SobreProveedoresLabel"
        Me.SectionHintLabel.Size = New System.Drawing.Size(240, 15)
        Me.SectionHintLabel.TabIndex = 47
        Me.SectionHintLabel.Text = "Sobreescribir Proveedores ya existentes"
        '
        'ValueHintLabel
        '
        Me.ValueHintLabel.AutoSize = True
        Me.ValueHintLabel.BackColor = System.Drawing.Color.Transparent
        Me.ValueHintLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueHintLabel.Location = New System.Drawing.Point(48, 40)
        Me.ValueHintLabel.Name = "ProvCrearCPLabel"
        Me.ValueHintLabel.Size = New System.Drawing.Size(188, 15)
        Me.ValueHintLabel.TabIndex = 48
        Me.ValueHintLabel.Text = "Crear Código Postal si no existe"
        '
        'ProviderHintLabel
        '
        Me.ProviderHintLabel.AutoSize = True
        Me.ProviderHintLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProviderHintLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProviderHintLabel.Location = New System.Drawing.Point(48, 60)
        Me.ProviderHintLabel.Name = "ProvCrearFPLabel"
        Me.ProviderHintLabel.Size = New System.Drawing.Size(195, 15)
        Me.ProviderHintLabel.TabIndex = 49
        Me.ProviderHintLabel.Text = "Crear Forma de Pago si no existe"
        '
        'FicheroProveedoresLabel
        '
        Me.FicheroProveedoresLabel.AutoSize = True
        Me.FicheroProveedoresLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroProveedoresLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroProveedoresLabel.Location = New System.Drawing.Point(17, 96)
        Me.FicheroProveedoresLabel.Name = "FicheroProveedoresLabel"
        Me.FicheroProveedoresLabel.Size = New System.Drawing.Size(142, 15)
        Me.FicheroProveedoresLabel.TabIndex = 50
        Me.FicheroProveedoresLabel.Text = "Fichero de Proveedores"
        '
        'SupplierTextEditor
        '
        Me.SupplierTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroProveedores", True))
        Me.SupplierTextEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierTextEditor.Location = New System.Drawing.Point(20, 111)
        Me.SupplierTextEditor.Name = "FicheroProveedoresTellaNoEditorTexto"
        Me.SupplierTextEditor.Size = New System.Drawing.Size(268, 22)
        Me.SupplierTextEditor.TabIndex = 51
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.FicheroClientesLabel)
        Me.GroupBox9.Controls.Add(Me.ReportFileEditor)
        Me.GroupBox9.Controls.Add(Me.CliCrearCPLabel)
        Me.GroupBox9.Controls.Add(Me.ReportOptionCheck)
        Me.GroupBox9.Controls.Add(Me.CliCrearFPLabel)
        Me.GroupBox9.Controls.Add(Me.ReportDateCheck)
        Me.GroupBox9.Controls.Add(Me.SobreClientesLabel)
        Me.GroupBox9.Controls.Add(Me.ReportTotalsCheck)
        Me.GroupBox9.Controls.Add(Me.ReportSearchButton)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(338, 150)
        Me.GroupBox9.TabIndex = 47
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Clientes"
        '
        'FicheroClientesLabel
        '
        Me.FicheroClientesLabel.AutoSize = True
        Me.FicheroClientesLabel.Location = New System.Drawing.Point(17, 93)
        Me.FicheroClientesLabel.Name = "FicheroClientesLabel"
        Me.FicheroClientesLabel.Size = New System.Drawing.Size(115, 15)
        Me.FicheroClientesLabel.TabIndex = 9
        Me.FicheroClientesLabel.Text = "Fichero de Clientes"
        '
        'ReportFileEditor
        '
        Me.ReportFileEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroClientes", True))
        Me.ReportFileEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportFileEditor.Location = New System.Drawing.Point(20, 111)
        Me.ReportFileEditor.Name = "FicheroClientesTellaNoEditorTexto"
        Me.ReportFileEditor.Size = New System.Drawing.Size(270, 22)
        Me.ReportFileEditor.TabIndex = 10
        '
        'CliCrearCPLabel
        '
        Me.CliCrearCPLabel.AutoSize = True
        Me.CliCrearCPLabel.Location = New System.Drawing.Point(48, 60)
        Me.CliCrearCPLabel.Name = "CliCrearCPLabel"
        Me.CliCrearCPLabel.Size = New System.Drawing.Size(188, 15)
        Me.CliCrearCPLabel.TabIndex = 7
        Me.CliCrearCPLabel.Text = "Crear Código Postal si no existe"
        '
        'ReportOptionCheck
        '
        Appearance41.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ReportOptionCheck.Appearance = Appearance41
        Me.ReportOptionCheck.BackColor = System.Drawing.Color.Transparent
        Me.ReportOptionCheck.BitAsociado = 0
        Me.ReportOptionCheck.BloquearEdicion = False
        Me.ReportOptionCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "CliCrearCP", True))
        Me.ReportOptionCheck.Location = New System.Drawing.Point(20, 60)
        Me.ReportOptionCheck.Name = "CliCrearCPCMtoEditorCheck"
        Me.ReportOptionCheck.Size = New System.Drawing.Size(28, 20)
        Me.ReportOptionCheck.TabIndex = 8
        '
        'CliCrearFPLabel
        '
        Me.CliCrearFPLabel.AutoSize = True
        Me.CliCrearFPLabel.Location = New System.Drawing.Point(48, 40)
        Me.CliCrearFPLabel.Name = "CliCrearFPLabel"
        Me.CliCrearFPLabel.Size = New System.Drawing.Size(195, 15)
        Me.CliCrearFPLabel.TabIndex = 5
        Me.CliCrearFPLabel.Text = "Crear Forma de Pago si no existe"
        '
        'ReportDateCheck
        '
        Appearance24.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ReportDateCheck.Appearance = Appearance24
        Me.ReportDateCheck.BackColor = System.Drawing.Color.Transparent
        Me.ReportDateCheck.BitAsociado = 0
        Me.ReportDateCheck.BloquearEdicion = False
        Me.ReportDateCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "CliCrearFP", True))
        Me.ReportDateCheck.Location = New System.Drawing.Point(20, 40)
        Me.ReportDateCheck.Name = "CliCrearFPCMtoEditorCheck"
        Me.ReportDateCheck.Size = New System.Drawing.Size(22, 20)
        Me.ReportDateCheck.TabIndex = 6
        '
        'SobreClientesLabel
        '
        Me.SobreClientesLabel.AutoSize = True
        Me.SobreClientesLabel.Location = New System.Drawing.Point(46, 20)
        Me.SobreClientesLabel.Name = "SobreClientesLabel"
        Me.SobreClientesLabel.Size = New System.Drawing.Size(213, 15)
        Me.SobreClientesLabel.TabIndex = 4
        Me.SobreClientesLabel.Text = "Sobreescribir Clientes ya existentes"
        '
        'ReportTotalsCheck
        '
        Appearance25.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ReportTotalsCheck.Appearance = Appearance25
        Me.ReportTotalsCheck.BackColor = System.Drawing.Color.Transparent
        Me.ReportTotalsCheck.BitAsociado = 0
        Me.ReportTotalsCheck.BloquearEdicion = False
        Me.ReportTotalsCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "SobreClientes", True))
        Me.ReportTotalsCheck.Location = New System.Drawing.Point(20, 20)
        Me.ReportTotalsCheck.Name = "SobreClientesTellaNoEditorCheck"
        Me.ReportTotalsCheck.Size = New System.Drawing.Size(20, 20)
        Me.ReportTotalsCheck.TabIndex = 5
        '
        'ReportSearchButton
        '
        Me.ReportSearchButton.CausesValidation = False
        Me.ReportSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ReportSearchButton.Cfg02_TablaSQL = Nothing
        Me.ReportSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ReportSearchButton.Cfg04_WhereSQL = ""
        Me.ReportSearchButton.Cfg05_OrderBySQL = ""
        Me.ReportSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ReportSearchButton.Location = New System.Drawing.Point(300, 112)
        Me.ReportSearchButton.Name = "btn8"
        Me.ReportSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.ReportSearchButton.TabIndex = 4
        Me.ReportSearchButton.TabStop = False
        Me.ReportSearchButton.Text = "..."
        Me.ReportSearchButton.UseVisualStyleBackColor = True
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.ClientGroupBox)
        Me.UltraTabPageControl1.Controls.Add(Me.ZoneGroupBox)
        Me.UltraTabPageControl1.Controls.Add(Me.MinMaxGroupBox)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(787, 621)
        '
        'ClientGroupBox
        '
        Me.ClientGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.ClientGroupBox.Controls.Add(Me.ZonesTextEditor)
        Me.ClientGroupBox.Controls.Add(Me.Label14)
        Me.ClientGroupBox.Controls.Add(Me.TaxCheckBox)
        Me.ClientGroupBox.Controls.Add(Me.Label13)
        Me.ClientGroupBox.Controls.Add(Me.ClientCheckBox)
        Me.ClientGroupBox.Controls.Add(Me.Label11)
        Me.ClientGroupBox.Controls.Add(Me.ReceiptCheckBox)
        Me.ClientGroupBox.Controls.Add(Me.ReceiptSearchButton)
        Me.ClientGroupBox.Controls.Add(Me.Label12)
        Me.ClientGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientGroupBox.Location = New System.Drawing.Point(16, 270)
        Me.ClientGroupBox.Name = "GroupBox18"
        Me.ClientGroupBox.Size = New System.Drawing.Size(346, 172)
        Me.ClientGroupBox.TabIndex = 66
        Me.ClientGroupBox.TabStop = False
        Me.ClientGroupBox.Text = "Calles"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(52, 52)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(138, 15)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Crear Zona si no existe"
        '
        'TaxCheckBox
        '
        Me.TaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "CallesZonaCrear", True))
        Me.TaxCheckBox.Location = New System.Drawing.Point(23, 48)
        Me.TaxCheckBox.Name = "CrearZonaCalleCheckBox"
        Me.TaxCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.TaxCheckBox.TabIndex = 30
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(52, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(188, 15)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Crear Código Postal si no existe"
        '
        'ClientCheckBox
        '
        Me.ClientCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "CallesCPCrear", True))
        Me.ClientCheckBox.Location = New System.Drawing.Point(23, 77)
        Me.ClientCheckBox.Name = "CrearCPCalleCheckBox"
        Me.ClientCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.ClientCheckBox.TabIndex = 28
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(52, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(188, 15)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Sobreescribir Calle ya existente"
        '
        'ReceiptCheckBox
        '
        Me.ReceiptCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "SobreCalles", True))
        Me.ReceiptCheckBox.Location = New System.Drawing.Point(23, 20)
        Me.ReceiptCheckBox.Name = "SobreCalleCheckBox"
        Me.ReceiptCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.ReceiptCheckBox.TabIndex = 26
        '
        'ReceiptSearchButton
        '
        Me.ReceiptSearchButton.CausesValidation = False
        Me.ReceiptSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ReceiptSearchButton.Cfg02_TablaSQL = Nothing
        Me.ReceiptSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ReceiptSearchButton.Cfg04_WhereSQL = ""
        Me.ReceiptSearchButton.Cfg05_OrderBySQL = ""
        Me.ReceiptSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ReceiptSearchButton.Location = New System.Drawing.Point(300, 130)
        Me.ReceiptSearchButton.Name = "btn18"
        Me.ReceiptSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.ReceiptSearchButton.TabIndex = 14
        Me.ReceiptSearchButton.TabStop = False
        Me.ReceiptSearchButton.Text = "..."
        Me.ReceiptSearchButton.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(17, 109)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 15)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Fichero de Calles"
        '
        'ZoneGroupBox
        '
        Me.ZoneGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.ZoneGroupBox.Controls.Add(Me.txt_Zonas)
        Me.ZoneGroupBox.Controls.Add(Me.Label9)
        Me.ZoneGroupBox.Controls.Add(Me.ZoneCheckBox)
        Me.ZoneGroupBox.Controls.Add(Me.ClientSearchButton)
        Me.ZoneGroupBox.Controls.Add(Me.Label10)
        Me.ZoneGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoneGroupBox.Location = New System.Drawing.Point(16, 143)
        Me.ZoneGroupBox.Name = "GroupBox17"
        Me.ZoneGroupBox.Size = New System.Drawing.Size(346, 112)
        Me.ZoneGroupBox.TabIndex = 65
        Me.ZoneGroupBox.TabStop = False
        Me.ZoneGroupBox.Text = "Zonas"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(52, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(188, 15)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Sobreescribir Zona ya existente"
        '
        'ZoneCheckBox
        '
        Me.ZoneCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "SobreZonas", True))
        Me.ZoneCheckBox.Location = New System.Drawing.Point(23, 20)
        Me.ZoneCheckBox.Name = "CrearZonaCheckBox"
        Me.ZoneCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.ZoneCheckBox.TabIndex = 26
        '
        'ClientSearchButton
        '
        Me.ClientSearchButton.CausesValidation = False
        Me.ClientSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ClientSearchButton.Cfg02_TablaSQL = Nothing
        Me.ClientSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ClientSearchButton.Cfg04_WhereSQL = ""
        Me.ClientSearchButton.Cfg05_OrderBySQL = ""
        Me.ClientSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ClientSearchButton.Location = New System.Drawing.Point(300, 71)
        Me.ClientSearchButton.Name = "btn17"
        Me.ClientSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.ClientSearchButton.TabIndex = 14
        Me.ClientSearchButton.TabStop = False
        Me.ClientSearchButton.Text = "..."
        Me.ClientSearchButton.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(17, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 15)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Fichero de Zonas"
        '
        'MinMaxGroupBox
        '
        Me.MinMaxGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.MinMaxGroupBox.Controls.Add(Me.txt_MinMax)
        Me.MinMaxGroupBox.Controls.Add(Me.lblCrearMinMax)
        Me.MinMaxGroupBox.Controls.Add(Me.MinMaxCheckBox)
        Me.MinMaxGroupBox.Controls.Add(Me.ZoneSearchButton)
        Me.MinMaxGroupBox.Controls.Add(Me.ZoneLabel)
        Me.MinMaxGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinMaxGroupBox.Location = New System.Drawing.Point(16, 16)
        Me.MinMaxGroupBox.Name = "GroupBox16"
        Me.MinMaxGroupBox.Size = New System.Drawing.Size(346, 112)
        Me.MinMaxGroupBox.TabIndex = 64
        Me.MinMaxGroupBox.TabStop = False
        Me.MinMaxGroupBox.Text = "Stock Mínimo/Máximo"
        '
        'lblCrearMinMax
        '
        Me.lblCrearMinMax.AutoSize = True
        Me.lblCrearMinMax.Location = New System.Drawing.Point(52, 24)
        Me.lblCrearMinMax.Name = "lblCrearMinMax"
        Me.lblCrearMinMax.Size = New System.Drawing.Size(284, 15)
        Me.lblCrearMinMax.TabIndex = 25
        Me.lblCrearMinMax.Text = "Sobreescribir Línea de Stock Mín./Máx. existente"
        '
        'MinMaxCheckBox
        '
        Me.MinMaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "CrearMinMax", True))
        Me.MinMaxCheckBox.Location = New System.Drawing.Point(23, 20)
        Me.MinMaxCheckBox.Name = "CrearMinMaxCheckBox"
        Me.MinMaxCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.MinMaxCheckBox.TabIndex = 26
        '
        'ZoneSearchButton
        '
        Me.ZoneSearchButton.CausesValidation = False
        Me.ZoneSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ZoneSearchButton.Cfg02_TablaSQL = Nothing
        Me.ZoneSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ZoneSearchButton.Cfg04_WhereSQL = ""
        Me.ZoneSearchButton.Cfg05_OrderBySQL = ""
        Me.ZoneSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ZoneSearchButton.Location = New System.Drawing.Point(300, 71)
        Me.ZoneSearchButton.Name = "btn16"
        Me.ZoneSearchButton.Size = New System.Drawing.Size(25, 22)
        Me.ZoneSearchButton.TabIndex = 14
        Me.ZoneSearchButton.TabStop = False
        Me.ZoneSearchButton.Text = "..."
        Me.ZoneSearchButton.UseVisualStyleBackColor = True
        '
        'ZoneLabel
        '
        Me.ZoneLabel.AutoSize = True
        Me.ZoneLabel.BackColor = System.Drawing.Color.Transparent
        Me.ZoneLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoneLabel.Location = New System.Drawing.Point(17, 50)
        Me.ZoneLabel.Name = "lblFicheroMinMax"
        Me.ZoneLabel.Size = New System.Drawing.Size(194, 15)
        Me.ZoneLabel.TabIndex = 24
        Me.ZoneLabel.Text = "Fichero de Stock Mínimo/Máximo"
        '
        'MainTabControl
        '
        Appearance27.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance27
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance31.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance31.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance31.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance31.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance31.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance31
        Appearance32.BackColor = System.Drawing.Color.White
        Appearance32.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance32.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance32.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance32.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance32.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance32
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabControl.Controls.Add(Me.SearchTabPage)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 48)
        Me.MainTabControl.Name = "UltraTabControl2"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.MainTabControl.Size = New System.Drawing.Size(791, 647)
        Me.MainTabControl.TabIndex = 33
        Appearance48.BackColor = System.Drawing.Color.White
        EtiUltraTab1.ActiveAppearance = Appearance48
        EtiUltraTab1.TabPage = Me.UltraTabPageControl3
        EtiUltraTab1.Text = "1 - Parámetros de Configuración"
        Appearance49.BackColor = System.Drawing.Color.White
        EtiUltraTab2.ActiveAppearance = Appearance49
        EtiUltraTab2.TabPage = Me.SearchTabPage
        EtiUltraTab2.Text = "2 - Parámetros de Configuración"
        EtiUltraTab3.TabPage = Me.UltraTabPageControl1
        EtiUltraTab3.Text = "3 - Parámetros de Configuración"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {EtiUltraTab1, EtiUltraTab2, EtiUltraTab3})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(787, 621)
        '
        'TellaNoBotonSinFoco1
        '
        Me.TellaNoBotonSinFoco1.CausesValidation = False
        Me.TellaNoBotonSinFoco1.Cfg01_ControlEnlace = Nothing
        Me.TellaNoBotonSinFoco1.Cfg02_TablaSQL = Nothing
        Me.TellaNoBotonSinFoco1.Cfg03_ColumnasSQL = "*"
        Me.TellaNoBotonSinFoco1.Cfg04_WhereSQL = ""
        Me.TellaNoBotonSinFoco1.Cfg05_OrderBySQL = ""
        Me.TellaNoBotonSinFoco1.Cfg06_Enlazado_A_Clave = False
        Me.TellaNoBotonSinFoco1.Location = New System.Drawing.Point(330, 46)
        Me.TellaNoBotonSinFoco1.Name = "TellaNoBotonSinFoco1"
        Me.TellaNoBotonSinFoco1.Size = New System.Drawing.Size(25, 20)
        Me.TellaNoBotonSinFoco1.TabIndex = 14
        Me.TellaNoBotonSinFoco1.TabStop = False
        Me.TellaNoBotonSinFoco1.Text = "..."
        Me.TellaNoBotonSinFoco1.UseVisualStyleBackColor = True
        '
        'TellaNoEditorTexto1
        '
        Me.TellaNoEditorTexto1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroAlternativos", True))
        Me.TellaNoEditorTexto1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoEditorTexto1.Location = New System.Drawing.Point(20, 46)
        Me.TellaNoEditorTexto1.Name = "TellaNoEditorTexto1"
        Me.TellaNoEditorTexto1.Size = New System.Drawing.Size(304, 22)
        Me.TellaNoEditorTexto1.TabIndex = 25
        '
        'FicheroClientesSDOCMtoEditorTexto
        '
        Me.FicheroClientesSDOCMtoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroClientesSDO", True))
        Me.FicheroClientesSDOCMtoEditorTexto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroClientesSDOCMtoEditorTexto.Location = New System.Drawing.Point(20, 113)
        Me.FicheroClientesSDOCMtoEditorTexto.Name = "FicheroClientesSDOCMtoEditorTexto"
        Me.FicheroClientesSDOCMtoEditorTexto.Size = New System.Drawing.Size(270, 22)
        Me.FicheroClientesSDOCMtoEditorTexto.TabIndex = 61
        '
        'FicheroArticulosTyCTextBox
        '
        Me.FicheroArticulosTyCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroArticulosTyC", True))
        Me.FicheroArticulosTyCTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroArticulosTyCTextBox.Location = New System.Drawing.Point(20, 187)
        Me.FicheroArticulosTyCTextBox.Name = "FicheroArticulosTyCTextBox"
        Me.FicheroArticulosTyCTextBox.Size = New System.Drawing.Size(270, 22)
        Me.FicheroArticulosTyCTextBox.TabIndex = 26
        '
        'FicheroSITyCTextBox
        '
        Me.FicheroSITyCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroSITyC", True))
        Me.FicheroSITyCTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroSITyCTextBox.Location = New System.Drawing.Point(20, 72)
        Me.FicheroSITyCTextBox.Name = "FicheroSITyCTextBox"
        Me.FicheroSITyCTextBox.Size = New System.Drawing.Size(270, 22)
        Me.FicheroSITyCTextBox.TabIndex = 27
        '
        'txt_MinMax
        '
        Me.txt_MinMax.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroMinMax", True))
        Me.txt_MinMax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_MinMax.Location = New System.Drawing.Point(20, 72)
        Me.txt_MinMax.Name = "txt_MinMax"
        Me.txt_MinMax.Size = New System.Drawing.Size(270, 22)
        Me.txt_MinMax.TabIndex = 27
        '
        'txt_Zonas
        '
        Me.txt_Zonas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroZonas", True))
        Me.txt_Zonas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Zonas.Location = New System.Drawing.Point(20, 72)
        Me.txt_Zonas.Name = "txt_Zonas"
        Me.txt_Zonas.Size = New System.Drawing.Size(270, 22)
        Me.txt_Zonas.TabIndex = 27
        '
        'ZonesTextEditor
        '
        Me.ZonesTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroCalles", True))
        Me.ZonesTextEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZonesTextEditor.Location = New System.Drawing.Point(20, 131)
        Me.ZonesTextEditor.Name = "txt_Calles"
        Me.ZonesTextEditor.Size = New System.Drawing.Size(270, 22)
        Me.ZonesTextEditor.TabIndex = 31
        '
        'FormConfigImport
        '
        Me.ClientSize = New System.Drawing.Size(815, 695)
        Me.Name = "FormConfigImport"
        Me.Text = "PARÁMETROS DE IMPORTACIÓN"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        Me.ImportOptionsGroupBox.ResumeLayout(False)
        Me.ImportOptionsGroupBox.PerformLayout()
        CType(Me.SeparadorTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImportaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.AlbaCTipoActualizTellaNoEditorOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FicheroAlbaCCMtoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.SeparatorTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImportModeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.ImportPathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.ImportTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ExportTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ExportNameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ReportTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SearchTabPage.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.FicheroPoblacionesTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImportPanelGroupBox.ResumeLayout(False)
        Me.ImportPanelGroupBox.PerformLayout()
        CType(Me.ImportNameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.SupplierGroupBox.ResumeLayout(False)
        Me.SupplierGroupBox.PerformLayout()
        CType(Me.ReportNameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.SupplierTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.ReportFileEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.ClientGroupBox.ResumeLayout(False)
        Me.ClientGroupBox.PerformLayout()
        Me.ZoneGroupBox.ResumeLayout(False)
        Me.ZoneGroupBox.PerformLayout()
        Me.MinMaxGroupBox.ResumeLayout(False)
        Me.MinMaxGroupBox.PerformLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.TellaNoEditorTexto1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FicheroClientesSDOCMtoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FicheroArticulosTyCTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FicheroSITyCTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_MinMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Zonas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZonesTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
