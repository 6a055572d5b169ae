<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.IvaELabel = New System.Windows.Forms.Label()
        Me.IvaE = New CapaUtil.TellaNoEditorNumerico()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsImportaciones = New CapaDatos.DsImportaciones()
        Me.IvaLLabel = New System.Windows.Forms.Label()
        Me.IvaL = New CapaUtil.TellaNoEditorNumerico()
        Me.IvaRLabel = New System.Windows.Forms.Label()
        Me.IvaR = New CapaUtil.TellaNoEditorNumerico()
        Me.IvaNLabel = New System.Windows.Forms.Label()
        Me.IvaN = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.UpdateBrowseButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FicheroUdSupTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.OffersBrowseButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FicheroOfertasLabel = New System.Windows.Forms.Label()
        Me.OffersPathEditor = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btn4 = New CapaUtil.TellaNoBotonBuscador()
        Me.FicheroAlbaCLabel = New System.Windows.Forms.Label()
        Me.FicheroAlbaCCMtoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.DefaultWarehouseEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.AlbaCAlmacenLabel = New System.Windows.Forms.Label()
        Me.DefaultSupplierEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.AlbaCProveedorLabel = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AlternativeBrowseButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FicheroAlternativosLabel = New System.Windows.Forms.Label()
        Me.AlternativePathEditor = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FicheroArticulosLabel = New System.Windows.Forms.Label()
        Me.OverwriteArticlesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.SobreArticulosLabel = New System.Windows.Forms.Label()
        Me.DefaultDepartmentEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ArtDepartamentoLabel = New System.Windows.Forms.Label()
        Me.DefaultSubfamilyEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ArtSubfamiliaLabel = New System.Windows.Forms.Label()
        Me.DefaultFamilyEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ArtFamiliaLabel = New System.Windows.Forms.Label()
        Me.ArticulosPathEditor = New CapaUtil.TellaNoEditorTexto()
        Me.ArticulosLookupButton = New CapaUtil.TellaNoBotonBuscador()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RapportTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.RapportPathEditor = New CapaUtil.TellaNoEditorTexto()
        Me.FicheroRapportLabel = New System.Windows.Forms.Label()
        Me.RapportLabel = New System.Windows.Forms.Label()
        Me.btn1 = New CapaUtil.TellaNoBotonBuscador()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ImportFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.SpecialVatEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.SpecialVatLabel = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.IvaE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsImportaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.FicheroUdSupTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.OffersPathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.FicheroAlbaCCMtoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultWarehouseEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultSupplierEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.AlternativePathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DefaultDepartmentEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultSubfamilyEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultFamilyEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosPathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.RapportPathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.SpecialVatEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(854, 515)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox7)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox6)
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox5)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(842, 441)
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.SpecialVatLabel)
        Me.GroupBox7.Controls.Add(Me.SpecialVatEditor)
        Me.GroupBox7.Controls.Add(Me.IvaELabel)
        Me.GroupBox7.Controls.Add(Me.IvaE)
        Me.GroupBox7.Controls.Add(Me.IvaLLabel)
        Me.GroupBox7.Controls.Add(Me.IvaL)
        Me.GroupBox7.Controls.Add(Me.IvaRLabel)
        Me.GroupBox7.Controls.Add(Me.IvaR)
        Me.GroupBox7.Controls.Add(Me.IvaNLabel)
        Me.GroupBox7.Controls.Add(Me.IvaN)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(15, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(811, 54)
        Me.GroupBox7.TabIndex = 53
        Me.GroupBox7.TabStop = False
        '
        'IvaELabel
        '
        Me.IvaELabel.AutoSize = True
        Me.IvaELabel.Location = New System.Drawing.Point(499, 24)
        Me.IvaELabel.Name = "IvaELabel"
        Me.IvaELabel.Size = New System.Drawing.Size(65, 15)
        Me.IvaELabel.TabIndex = 6
        Me.IvaELabel.Text = "Iva Exento"
        '
        'IvaE
        '
        Me.IvaE.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IvaE", True))
        Me.IvaE.Location = New System.Drawing.Point(566, 20)
        Me.IvaE.Name = "IvaE"
        Me.IvaE.Size = New System.Drawing.Size(63, 22)
        Me.IvaE.TabIndex = 7
        Me.IvaE.Value = Nothing
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "DTGalnetor2"
        Me.ConfigBindingSource.DataSource = Me.DsImportaciones
        '
        'DsImportaciones
        '
        Me.DsImportaciones.DataSetName = "DsImportaciones"
        Me.DsImportaciones.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IvaLLabel
        '
        Me.IvaLLabel.AutoSize = True
        Me.IvaLLabel.Location = New System.Drawing.Point(316, 24)
        Me.IvaLLabel.Name = "IvaLLabel"
        Me.IvaLLabel.Size = New System.Drawing.Size(110, 15)
        Me.IvaLLabel.TabIndex = 4
        Me.IvaLLabel.Text = "Iva Superreducido"
        '
        'IvaL
        '
        Me.IvaL.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IvaL", True))
        Me.IvaL.Location = New System.Drawing.Point(429, 20)
        Me.IvaL.Name = "IvaL"
        Me.IvaL.Size = New System.Drawing.Size(63, 22)
        Me.IvaL.TabIndex = 5
        Me.IvaL.Value = Nothing
        '
        'IvaRLabel
        '
        Me.IvaRLabel.AutoSize = True
        Me.IvaRLabel.Location = New System.Drawing.Point(155, 24)
        Me.IvaRLabel.Name = "IvaRLabel"
        Me.IvaRLabel.Size = New System.Drawing.Size(79, 15)
        Me.IvaRLabel.TabIndex = 2
        Me.IvaRLabel.Text = "Iva Reducido"
        '
        'IvaR
        '
        Me.IvaR.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IvaR", True))
        Me.IvaR.Location = New System.Drawing.Point(239, 20)
        Me.IvaR.Name = "IvaR"
        Me.IvaR.Size = New System.Drawing.Size(61, 22)
        Me.IvaR.TabIndex = 3
        Me.IvaR.Value = Nothing
        '
        'IvaNLabel
        '
        Me.IvaNLabel.AutoSize = True
        Me.IvaNLabel.Location = New System.Drawing.Point(7, 24)
        Me.IvaNLabel.Name = "IvaNLabel"
        Me.IvaNLabel.Size = New System.Drawing.Size(67, 15)
        Me.IvaNLabel.TabIndex = 0
        Me.IvaNLabel.Text = "Iva Normal"
        '
        'IvaN
        '
        Me.IvaN.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IvaN", True))
        Me.IvaN.Location = New System.Drawing.Point(78, 20)
        Me.IvaN.Name = "IvaN"
        Me.IvaN.Size = New System.Drawing.Size(61, 22)
        Me.IvaN.TabIndex = 1
        Me.IvaN.Value = Nothing
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.UpdateBrowseButton)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.FicheroUdSupTellaNoEditorTexto)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(475, 362)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(351, 68)
        Me.GroupBox6.TabIndex = 74
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Actualización Unidad Superior"
        '
        'UpdateBrowseButton
        '
        Me.UpdateBrowseButton.CausesValidation = False
        Me.UpdateBrowseButton.Cfg01_ControlEnlace = Nothing
        Me.UpdateBrowseButton.Cfg02_TablaSQL = Nothing
        Me.UpdateBrowseButton.Cfg03_ColumnasSQL = "*"
        Me.UpdateBrowseButton.Cfg04_WhereSQL = ""
        Me.UpdateBrowseButton.Cfg05_OrderBySQL = ""
        Me.UpdateBrowseButton.Cfg06_Enlazado_A_Clave = False
        Me.UpdateBrowseButton.Location = New System.Drawing.Point(312, 37)
        Me.UpdateBrowseButton.Name = "btn6"
        Me.UpdateBrowseButton.Size = New System.Drawing.Size(25, 20)
        Me.UpdateBrowseButton.TabIndex = 4
        Me.UpdateBrowseButton.TabStop = False
        Me.UpdateBrowseButton.Text = "..."
        Me.UpdateBrowseButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 15)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Fichero de Actualización de Unidad Superior"
        '
        'FicheroUdSupTellaNoEditorTexto
        '
        Me.FicheroUdSupTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "FicheroUdSup", True))
        Me.FicheroUdSupTellaNoEditorTexto.Location = New System.Drawing.Point(18, 36)
        Me.FicheroUdSupTellaNoEditorTexto.Name = "FicheroUdSupTellaNoEditorTexto"
        Me.FicheroUdSupTellaNoEditorTexto.Size = New System.Drawing.Size(288, 22)
        Me.FicheroUdSupTellaNoEditorTexto.TabIndex = 72
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(3, 0)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(49, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 74
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        Me.CodigoTellaNoEditorNumerico.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.OffersBrowseButton)
        Me.GroupBox5.Controls.Add(Me.FicheroOfertasLabel)
        Me.GroupBox5.Controls.Add(Me.OffersPathEditor)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(475, 288)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(351, 68)
        Me.GroupBox5.TabIndex = 73
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ofertas"
        '
        'OffersBrowseButton
        '
        Me.OffersBrowseButton.CausesValidation = False
        Me.OffersBrowseButton.Cfg01_ControlEnlace = Nothing
        Me.OffersBrowseButton.Cfg02_TablaSQL = Nothing
        Me.OffersBrowseButton.Cfg03_ColumnasSQL = "*"
        Me.OffersBrowseButton.Cfg04_WhereSQL = ""
        Me.OffersBrowseButton.Cfg05_OrderBySQL = ""
        Me.OffersBrowseButton.Cfg06_Enlazado_A_Clave = False
        Me.OffersBrowseButton.Location = New System.Drawing.Point(312, 37)
        Me.OffersBrowseButton.Name = "btn5"
        Me.OffersBrowseButton.Size = New System.Drawing.Size(25, 20)
        Me.OffersBrowseButton.TabIndex = 4
        Me.OffersBrowseButton.TabStop = False
        Me.OffersBrowseButton.Text = "..."
        Me.OffersBrowseButton.UseVisualStyleBackColor = True
        '
        'FicheroOfertasLabel
        '
        Me.FicheroOfertasLabel.AutoSize = True
        Me.FicheroOfertasLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroOfertasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroOfertasLabel.Location = New System.Drawing.Point(15, 19)
        Me.FicheroOfertasLabel.Name = "FicheroOfertasLabel"
        Me.FicheroOfertasLabel.Size = New System.Drawing.Size(112, 15)
        Me.FicheroOfertasLabel.TabIndex = 71
        Me.FicheroOfertasLabel.Text = "Fichero de Ofertas"
        '
        'OffersPathEditor
        '
        Me.OffersPathEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "FicheroOfertas", True))
        Me.OffersPathEditor.Location = New System.Drawing.Point(18, 36)
        Me.OffersPathEditor.Name = "FicheroOfertasTellaNoEditorTexto"
        Me.OffersPathEditor.Size = New System.Drawing.Size(288, 22)
        Me.OffersPathEditor.TabIndex = 72
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.btn4)
        Me.GroupBox4.Controls.Add(Me.FicheroAlbaCLabel)
        Me.GroupBox4.Controls.Add(Me.FicheroAlbaCCMtoEditorTexto)
        Me.GroupBox4.Controls.Add(Me.DefaultWarehouseEditor)
        Me.GroupBox4.Controls.Add(Me.AlbaCAlmacenLabel)
        Me.GroupBox4.Controls.Add(Me.DefaultSupplierEditor)
        Me.GroupBox4.Controls.Add(Me.AlbaCProveedorLabel)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(475, 155)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(351, 127)
        Me.GroupBox4.TabIndex = 65
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Albaranes de Compra"
        '
        'btn4
        '
        Me.btn4.CausesValidation = False
        Me.btn4.Cfg01_ControlEnlace = Nothing
        Me.btn4.Cfg02_TablaSQL = Nothing
        Me.btn4.Cfg03_ColumnasSQL = "*"
        Me.btn4.Cfg04_WhereSQL = ""
        Me.btn4.Cfg05_OrderBySQL = ""
        Me.btn4.Cfg06_Enlazado_A_Clave = False
        Me.btn4.Location = New System.Drawing.Point(312, 35)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(25, 20)
        Me.btn4.TabIndex = 4
        Me.btn4.TabStop = False
        Me.btn4.Text = "..."
        Me.btn4.UseVisualStyleBackColor = True
        '
        'FicheroAlbaCLabel
        '
        Me.FicheroAlbaCLabel.AutoSize = True
        Me.FicheroAlbaCLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroAlbaCLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroAlbaCLabel.Location = New System.Drawing.Point(15, 17)
        Me.FicheroAlbaCLabel.Name = "FicheroAlbaCLabel"
        Me.FicheroAlbaCLabel.Size = New System.Drawing.Size(231, 15)
        Me.FicheroAlbaCLabel.TabIndex = 65
        Me.FicheroAlbaCLabel.Text = "Ruta Ficheros de Albaranes de  Compra"
        '
        'FicheroAlbaCCMtoEditorTexto
        '
        Me.FicheroAlbaCCMtoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "FicheroAlbaC", True))
        Me.FicheroAlbaCCMtoEditorTexto.Location = New System.Drawing.Point(18, 35)
        Me.FicheroAlbaCCMtoEditorTexto.Name = "FicheroAlbaCCMtoEditorTexto"
        Me.FicheroAlbaCCMtoEditorTexto.Size = New System.Drawing.Size(288, 22)
        Me.FicheroAlbaCCMtoEditorTexto.TabIndex = 66
        '
        'DefaultWarehouseEditor
        '
        Me.DefaultWarehouseEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "AlbaCAlmacen", True))
        Me.DefaultWarehouseEditor.Location = New System.Drawing.Point(248, 94)
        Me.DefaultWarehouseEditor.Name = "AlbaCAlmacenTellaNoEditorNumerico"
        Me.DefaultWarehouseEditor.Size = New System.Drawing.Size(89, 22)
        Me.DefaultWarehouseEditor.TabIndex = 70
        Me.DefaultWarehouseEditor.Value = Nothing
        '
        'AlbaCAlmacenLabel
        '
        Me.AlbaCAlmacenLabel.AutoSize = True
        Me.AlbaCAlmacenLabel.BackColor = System.Drawing.Color.Transparent
        Me.AlbaCAlmacenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlbaCAlmacenLabel.Location = New System.Drawing.Point(15, 98)
        Me.AlbaCAlmacenLabel.Name = "AlbaCAlmacenLabel"
        Me.AlbaCAlmacenLabel.Size = New System.Drawing.Size(168, 15)
        Me.AlbaCAlmacenLabel.TabIndex = 69
        Me.AlbaCAlmacenLabel.Text = "Código Almacén por Defecto"
        '
        'DefaultSupplierEditor
        '
        Me.DefaultSupplierEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "AlbaCProveedor", True))
        Me.DefaultSupplierEditor.Location = New System.Drawing.Point(219, 68)
        Me.DefaultSupplierEditor.Name = "AlbaCProveedorTellaNoEditorNumerico"
        Me.DefaultSupplierEditor.Size = New System.Drawing.Size(118, 22)
        Me.DefaultSupplierEditor.TabIndex = 68
        Me.DefaultSupplierEditor.Value = Nothing
        '
        'AlbaCProveedorLabel
        '
        Me.AlbaCProveedorLabel.AutoSize = True
        Me.AlbaCProveedorLabel.BackColor = System.Drawing.Color.Transparent
        Me.AlbaCProveedorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlbaCProveedorLabel.Location = New System.Drawing.Point(15, 71)
        Me.AlbaCProveedorLabel.Name = "AlbaCProveedorLabel"
        Me.AlbaCProveedorLabel.Size = New System.Drawing.Size(177, 15)
        Me.AlbaCProveedorLabel.TabIndex = 67
        Me.AlbaCProveedorLabel.Text = "Código Proveedor por Defecto"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.AlternativeBrowseButton)
        Me.GroupBox3.Controls.Add(Me.FicheroAlternativosLabel)
        Me.GroupBox3.Controls.Add(Me.AlternativePathEditor)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(475, 68)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(351, 81)
        Me.GroupBox3.TabIndex = 53
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Códigos Alternativos"
        '
        'AlternativeBrowseButton
        '
        Me.AlternativeBrowseButton.CausesValidation = False
        Me.AlternativeBrowseButton.Cfg01_ControlEnlace = Nothing
        Me.AlternativeBrowseButton.Cfg02_TablaSQL = Nothing
        Me.AlternativeBrowseButton.Cfg03_ColumnasSQL = "*"
        Me.AlternativeBrowseButton.Cfg04_WhereSQL = ""
        Me.AlternativeBrowseButton.Cfg05_OrderBySQL = ""
        Me.AlternativeBrowseButton.Cfg06_Enlazado_A_Clave = False
        Me.AlternativeBrowseButton.Location = New System.Drawing.Point(312, 47)
        Me.AlternativeBrowseButton.Name = "btn3"
        Me.AlternativeBrowseButton.Size = New System.Drawing.Size(25, 20)
        Me.AlternativeBrowseButton.TabIndex = 4
        Me.AlternativeBrowseButton.TabStop = False
        Me.AlternativeBrowseButton.Text = "..."
        Me.AlternativeBrowseButton.UseVisualStyleBackColor = True
        '
        'FicheroAlternativosLabel
        '
        Me.FicheroAlternativosLabel.AutoSize = True
        Me.FicheroAlternativosLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroAlternativosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroAlternativosLabel.Location = New System.Drawing.Point(15, 28)
        Me.FicheroAlternativosLabel.Name = "FicheroAlternativosLabel"
        Me.FicheroAlternativosLabel.Size = New System.Drawing.Size(186, 15)
        Me.FicheroAlternativosLabel.TabIndex = 63
        Me.FicheroAlternativosLabel.Text = "Fichero de Códigos Alternativos"
        '
        'AlternativePathEditor
        '
        Me.AlternativePathEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "FicheroAlternativos", True))
        Me.AlternativePathEditor.Location = New System.Drawing.Point(18, 46)
        Me.AlternativePathEditor.Name = "FicheroAlternativosTellaNoEditorTexto"
        Me.AlternativePathEditor.Size = New System.Drawing.Size(288, 22)
        Me.AlternativePathEditor.TabIndex = 64
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.FicheroArticulosLabel)
        Me.GroupBox2.Controls.Add(Me.OverwriteArticlesCheck)
        Me.GroupBox2.Controls.Add(Me.SobreArticulosLabel)
        Me.GroupBox2.Controls.Add(Me.DefaultDepartmentEditor)
        Me.GroupBox2.Controls.Add(Me.ArtDepartamentoLabel)
        Me.GroupBox2.Controls.Add(Me.DefaultSubfamilyEditor)
        Me.GroupBox2.Controls.Add(Me.ArtSubfamiliaLabel)
        Me.GroupBox2.Controls.Add(Me.DefaultFamilyEditor)
        Me.GroupBox2.Controls.Add(Me.ArtFamiliaLabel)
        Me.GroupBox2.Controls.Add(Me.ArticulosPathEditor)
        Me.GroupBox2.Controls.Add(Me.ArticulosLookupButton)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(15, 183)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(446, 247)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Artículos"
        '
        'FicheroArticulosLabel
        '
        Me.FicheroArticulosLabel.AutoSize = True
        Me.FicheroArticulosLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroArticulosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroArticulosLabel.Location = New System.Drawing.Point(6, 21)
        Me.FicheroArticulosLabel.Name = "FicheroArticulosLabel"
        Me.FicheroArticulosLabel.Size = New System.Drawing.Size(120, 15)
        Me.FicheroArticulosLabel.TabIndex = 53
        Me.FicheroArticulosLabel.Text = "Fichero de Artículos"
        '
        'OverwriteArticlesCheck
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.OverwriteArticlesCheck.Appearance = Appearance1
        Me.OverwriteArticlesCheck.BackColor = System.Drawing.Color.Transparent
        Me.OverwriteArticlesCheck.BitAsociado = 0
        Me.OverwriteArticlesCheck.BloquearEdicion = False
        Me.OverwriteArticlesCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "SobreArticulos", True))
        Me.OverwriteArticlesCheck.Location = New System.Drawing.Point(9, 200)
        Me.OverwriteArticlesCheck.Name = "SobreArticulosTellaNoEditorCheck"
        Me.OverwriteArticlesCheck.Size = New System.Drawing.Size(19, 20)
        Me.OverwriteArticlesCheck.TabIndex = 62
        '
        'SobreArticulosLabel
        '
        Me.SobreArticulosLabel.AutoSize = True
        Me.SobreArticulosLabel.BackColor = System.Drawing.Color.Transparent
        Me.SobreArticulosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SobreArticulosLabel.Location = New System.Drawing.Point(34, 200)
        Me.SobreArticulosLabel.Name = "SobreArticulosLabel"
        Me.SobreArticulosLabel.Size = New System.Drawing.Size(307, 15)
        Me.SobreArticulosLabel.TabIndex = 61
        Me.SobreArticulosLabel.Text = "Sobreescribir y Actualizar los Artículos ya Existentes"
        '
        'DefaultDepartmentEditor
        '
        Me.DefaultDepartmentEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ArtDepartamento", True))
        Me.DefaultDepartmentEditor.Location = New System.Drawing.Point(262, 151)
        Me.DefaultDepartmentEditor.Name = "ArtDepartamentoTellaNoEditorNumerico"
        Me.DefaultDepartmentEditor.Size = New System.Drawing.Size(73, 22)
        Me.DefaultDepartmentEditor.TabIndex = 60
        Me.DefaultDepartmentEditor.Value = Nothing
        '
        'ArtDepartamentoLabel
        '
        Me.ArtDepartamentoLabel.AutoSize = True
        Me.ArtDepartamentoLabel.BackColor = System.Drawing.Color.Transparent
        Me.ArtDepartamentoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtDepartamentoLabel.Location = New System.Drawing.Point(6, 158)
        Me.ArtDepartamentoLabel.Name = "ArtDepartamentoLabel"
        Me.ArtDepartamentoLabel.Size = New System.Drawing.Size(199, 15)
        Me.ArtDepartamentoLabel.TabIndex = 59
        Me.ArtDepartamentoLabel.Text = "Código Departamento por Defecto"
        '
        'DefaultSubfamilyEditor
        '
        Me.DefaultSubfamilyEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ArtSubfamilia", True))
        Me.DefaultSubfamilyEditor.Location = New System.Drawing.Point(262, 117)
        Me.DefaultSubfamilyEditor.Name = "ArtSubfamiliaTellaNoEditorNumerico"
        Me.DefaultSubfamilyEditor.Size = New System.Drawing.Size(73, 22)
        Me.DefaultSubfamilyEditor.TabIndex = 58
        Me.DefaultSubfamilyEditor.Value = Nothing
        '
        'ArtSubfamiliaLabel
        '
        Me.ArtSubfamiliaLabel.AutoSize = True
        Me.ArtSubfamiliaLabel.BackColor = System.Drawing.Color.Transparent
        Me.ArtSubfamiliaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtSubfamiliaLabel.Location = New System.Drawing.Point(6, 121)
        Me.ArtSubfamiliaLabel.Name = "ArtSubfamiliaLabel"
        Me.ArtSubfamiliaLabel.Size = New System.Drawing.Size(178, 15)
        Me.ArtSubfamiliaLabel.TabIndex = 57
        Me.ArtSubfamiliaLabel.Text = "Código Subfamilia por Defecto"
        '
        'DefaultFamilyEditor
        '
        Me.DefaultFamilyEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ArtFamilia", True))
        Me.DefaultFamilyEditor.Location = New System.Drawing.Point(262, 80)
        Me.DefaultFamilyEditor.Name = "ArtFamiliaTellaNoEditorNumerico"
        Me.DefaultFamilyEditor.Size = New System.Drawing.Size(73, 22)
        Me.DefaultFamilyEditor.TabIndex = 56
        Me.DefaultFamilyEditor.Value = Nothing
        '
        'ArtFamiliaLabel
        '
        Me.ArtFamiliaLabel.AutoSize = True
        Me.ArtFamiliaLabel.BackColor = System.Drawing.Color.Transparent
        Me.ArtFamiliaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtFamiliaLabel.Location = New System.Drawing.Point(6, 84)
        Me.ArtFamiliaLabel.Name = "ArtFamiliaLabel"
        Me.ArtFamiliaLabel.Size = New System.Drawing.Size(158, 15)
        Me.ArtFamiliaLabel.TabIndex = 55
        Me.ArtFamiliaLabel.Text = "Código Familia por Defecto"
        '
        'ArticulosPathEditor
        '
        Me.ArticulosPathEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "FicheroArticulos", True))
        Me.ArticulosPathEditor.Location = New System.Drawing.Point(9, 42)
        Me.ArticulosPathEditor.Name = "FicheroArticulosTellaNoEditorTexto"
        Me.ArticulosPathEditor.Size = New System.Drawing.Size(288, 22)
        Me.ArticulosPathEditor.TabIndex = 54
        '
        'ArticulosLookupButton
        '
        Me.ArticulosLookupButton.CausesValidation = False
        Me.ArticulosLookupButton.Cfg01_ControlEnlace = Nothing
        Me.ArticulosLookupButton.Cfg02_TablaSQL = Nothing
        Me.ArticulosLookupButton.Cfg03_ColumnasSQL = "*"
        Me.ArticulosLookupButton.Cfg04_WhereSQL = ""
        Me.ArticulosLookupButton.Cfg05_OrderBySQL = ""
        Me.ArticulosLookupButton.Cfg06_Enlazado_A_Clave = False
        Me.ArticulosLookupButton.Location = New System.Drawing.Point(310, 42)
        Me.ArticulosLookupButton.Name = "btn2"
        Me.ArticulosLookupButton.Size = New System.Drawing.Size(25, 20)
        Me.ArticulosLookupButton.TabIndex = 14
        Me.ArticulosLookupButton.TabStop = False
        Me.ArticulosLookupButton.Text = "..."
        Me.ArticulosLookupButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.RapportTellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.RapportPathEditor)
        Me.GroupBox1.Controls.Add(Me.FicheroRapportLabel)
        Me.GroupBox1.Controls.Add(Me.RapportLabel)
        Me.GroupBox1.Controls.Add(Me.btn1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(15, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(446, 100)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Rapport"
        '
        'RapportTellaNoEditorCheck
        '
        Appearance29.BackColorDisabled = System.Drawing.Color.Transparent
        Me.RapportTellaNoEditorCheck.Appearance = Appearance29
        Me.RapportTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.RapportTellaNoEditorCheck.BitAsociado = 0
        Me.RapportTellaNoEditorCheck.BloquearEdicion = False
        Me.RapportTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Rapport", True))
        Me.RapportTellaNoEditorCheck.Location = New System.Drawing.Point(16, 20)
        Me.RapportTellaNoEditorCheck.Name = "RapportTellaNoEditorCheck"
        Me.RapportTellaNoEditorCheck.Size = New System.Drawing.Size(23, 20)
        Me.RapportTellaNoEditorCheck.TabIndex = 50
        '
        'RapportPathEditor
        '
        Me.RapportPathEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "FicheroRapport", True))
        Me.RapportPathEditor.Location = New System.Drawing.Point(16, 61)
        Me.RapportPathEditor.Name = "FicheroRapportTellaNoEditorTexto"
        Me.RapportPathEditor.Size = New System.Drawing.Size(281, 22)
        Me.RapportPathEditor.TabIndex = 52
        '
        'FicheroRapportLabel
        '
        Me.FicheroRapportLabel.AutoSize = True
        Me.FicheroRapportLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroRapportLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroRapportLabel.Location = New System.Drawing.Point(13, 43)
        Me.FicheroRapportLabel.Name = "FicheroRapportLabel"
        Me.FicheroRapportLabel.Size = New System.Drawing.Size(146, 15)
        Me.FicheroRapportLabel.TabIndex = 51
        Me.FicheroRapportLabel.Text = "Ruta del Fichero Rapport"
        '
        'RapportLabel
        '
        Me.RapportLabel.AutoSize = True
        Me.RapportLabel.BackColor = System.Drawing.Color.Transparent
        Me.RapportLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RapportLabel.Location = New System.Drawing.Point(45, 20)
        Me.RapportLabel.Name = "RapportLabel"
        Me.RapportLabel.Size = New System.Drawing.Size(149, 15)
        Me.RapportLabel.TabIndex = 49
        Me.RapportLabel.Text = "Crear Fichero de Rapport"
        '
        'btn1
        '
        Me.btn1.CausesValidation = False
        Me.btn1.Cfg01_ControlEnlace = Nothing
        Me.btn1.Cfg02_TablaSQL = Nothing
        Me.btn1.Cfg03_ColumnasSQL = "*"
        Me.btn1.Cfg04_WhereSQL = ""
        Me.btn1.Cfg05_OrderBySQL = ""
        Me.btn1.Cfg06_Enlazado_A_Clave = False
        Me.btn1.Location = New System.Drawing.Point(310, 61)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(25, 20)
        Me.btn1.TabIndex = 4
        Me.btn1.TabStop = False
        Me.btn1.Text = "..."
        Me.btn1.UseVisualStyleBackColor = True
        '
        'MainTabControl
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance2
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance4
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabControl.Location = New System.Drawing.Point(5, 42)
        Me.MainTabControl.Name = "UltraTabControl2"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.MainTabControl.Size = New System.Drawing.Size(846, 467)
        Me.MainTabControl.TabIndex = 34
        Appearance5.BackColor = System.Drawing.Color.White
        UltraTab1.ActiveAppearance = Appearance5
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "Parámetros de Configuración"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(842, 441)
        '
        'SpecialVatEditor
        '
        Me.SpecialVatEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IvaSS", True))
        Me.SpecialVatEditor.Location = New System.Drawing.Point(735, 20)
        Me.SpecialVatEditor.Name = "IVASS"
        Me.SpecialVatEditor.Size = New System.Drawing.Size(63, 22)
        Me.SpecialVatEditor.TabIndex = 8
        Me.SpecialVatEditor.Value = Nothing
        '
        'SpecialVatLabel
        '
        Me.SpecialVatLabel.AutoSize = True
        Me.SpecialVatLabel.Location = New System.Drawing.Point(655, 24)
        Me.SpecialVatLabel.Name = "IVASSLabel"
        Me.SpecialVatLabel.Size = New System.Drawing.Size(74, 15)
        Me.SpecialVatLabel.TabIndex = 9
        Me.SpecialVatLabel.Text = "Iva Especial"
        '
        'ImportConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(854, 515)
        Me.Name = "FormConfigImportGalnetor2"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.IvaE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImportaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.FicheroUdSupTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.OffersPathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.FicheroAlbaCCMtoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultWarehouseEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultSupplierEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.AlternativePathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DefaultDepartmentEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultSubfamilyEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultFamilyEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosPathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.RapportPathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.SpecialVatEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ArticulosLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btn1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ConfigBindingSource As BindingSource
    Friend WithEvents DsImportaciones As CapaDatos.DsImportaciones
    Friend WithEvents RapportTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents RapportPathEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ArticulosPathEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DefaultSupplierEditor As CapaUtil.TellaNoEditorNumerico
    Private AlbaCProveedorLabel As Label
    Private AlbaCAlmacenLabel As Label
    Private FicheroOfertasLabel As Label
    Private FicheroArticulosLabel As Label
    Private ArtDepartamentoLabel As Label
    Private ArtSubfamiliaLabel As Label
    Private ArtFamiliaLabel As Label
    Private FicheroRapportLabel As Label
    Friend WithEvents AlternativePathEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents FicheroAlbaCCMtoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DefaultDepartmentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DefaultSubfamilyEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DefaultFamilyEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents OverwriteArticlesCheck As CapaUtil.TellaNoEditorCheck
    Private FicheroAlternativosLabel As Label
    Private FicheroAlbaCLabel As Label
    Friend WithEvents DefaultWarehouseEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents OffersPathEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents AlternativeBrowseButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents btn4 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents OffersBrowseButton As CapaUtil.TellaNoBotonBuscador
    Protected WithEvents ImportFileDialog As OpenFileDialog
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FolderDialog As FolderBrowserDialog
    Friend WithEvents SobreArticulosLabel As Label
    Friend WithEvents RapportLabel As Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents UpdateBrowseButton As CapaUtil.TellaNoBotonBuscador
    Private WithEvents Label1 As Label
    Friend WithEvents FicheroUdSupTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents IvaE As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IvaL As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IvaR As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IvaN As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IvaELabel As Label
    Friend WithEvents IvaLLabel As Label
    Friend WithEvents IvaRLabel As Label
    Friend WithEvents IvaNLabel As Label
    Friend WithEvents SpecialVatEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SpecialVatLabel As Label
End Class
