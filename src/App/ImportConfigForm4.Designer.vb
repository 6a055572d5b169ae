<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportConfigForm4
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.SettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsImportaciones = New CapaDatos.DsImportaciones()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btn4 = New CapaUtil.TellaNoBotonBuscador()
        Me.RutaOfertasLabel = New System.Windows.Forms.Label()
        Me.OffersPathEditor = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ArticlesBrowseButton = New CapaUtil.TellaNoBotonBuscador()
        Me.OverwriteArticlesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.SobreArticulosLabel = New System.Windows.Forms.Label()
        Me.ArticlesPathEditor = New CapaUtil.TellaNoEditorTexto()
        Me.ArticlesPathLabel = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PurchaseNoteBrowseButton = New CapaUtil.TellaNoBotonBuscador()
        Me.RutaAlbaCLabel = New System.Windows.Forms.Label()
        Me.RutaAlbaCCMtoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.PurchaseNoteWarehouseEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.PurchaseNoteSupplierLabel = New System.Windows.Forms.Label()
        Me.AlbaCAlmacenLabel = New System.Windows.Forms.Label()
        Me.PurchaseNoteSupplierEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btn1 = New CapaUtil.TellaNoBotonBuscador()
        Me.ReportFilePathEditor = New CapaUtil.TellaNoEditorTexto()
        Me.FicheroRapportLabel = New System.Windows.Forms.Label()
        Me.RapportTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.RapportLabel = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.FileOpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsImportaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.OffersPathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ArticlesPathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.RutaAlbaCCMtoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseNoteWarehouseEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseNoteSupplierEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ReportFilePathEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(916, 450)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox5)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(862, 351)
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(22, 0)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(57, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 74
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        Me.CodigoTellaNoEditorNumerico.Visible = False
        '
        'SettingsBindingSource
        '
        Me.SettingsBindingSource.DataMember = "DTZensalix"
        Me.SettingsBindingSource.DataSource = Me.DsImportaciones
        '
        'DsImportaciones
        '
        Me.DsImportaciones.DataSetName = "DsImportaciones"
        Me.DsImportaciones.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.btn4)
        Me.GroupBox5.Controls.Add(Me.RutaOfertasLabel)
        Me.GroupBox5.Controls.Add(Me.OffersPathEditor)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(447, 200)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(386, 123)
        Me.GroupBox5.TabIndex = 73
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ofertas"
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(345, 60)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(25, 22)
        Me.btn4.TabIndex = 4
        Me.btn4.Text = "..."
        Me.btn4.UseVisualStyleBackColor = True
        '
        'RutaOfertasLabel
        '
        Me.RutaOfertasLabel.AutoSize = True
        Me.RutaOfertasLabel.BackColor = System.Drawing.Color.Transparent
        Me.RutaOfertasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RutaOfertasLabel.Location = New System.Drawing.Point(17, 38)
        Me.RutaOfertasLabel.Name = "RutaOfertasLabel"
        Me.RutaOfertasLabel.Size = New System.Drawing.Size(185, 15)
        Me.RutaOfertasLabel.TabIndex = 89
        Me.RutaOfertasLabel.Text = "Ruta de los Ficheros de Ofertas"
        '
        'OffersPathEditor
        '
        Me.OffersPathEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "RutaOfertas", True))
        Me.OffersPathEditor.Location = New System.Drawing.Point(20, 58)
        Me.OffersPathEditor.Name = "RutaOfertasTellaNoEditorTexto"
        Me.OffersPathEditor.Size = New System.Drawing.Size(319, 22)
        Me.OffersPathEditor.TabIndex = 90
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ArticlesBrowseButton)
        Me.GroupBox2.Controls.Add(Me.OverwriteArticlesCheck)
        Me.GroupBox2.Controls.Add(Me.SobreArticulosLabel)
        Me.GroupBox2.Controls.Add(Me.ArticlesPathEditor)
        Me.GroupBox2.Controls.Add(Me.ArticlesPathLabel)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(22, 200)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(386, 123)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Artículos y Códigos Alternativos"
        '
        'ArticlesBrowseButton
        '
        Me.ArticlesBrowseButton.Location = New System.Drawing.Point(343, 58)
        Me.ArticlesBrowseButton.Name = "btn2"
        Me.ArticlesBrowseButton.Size = New System.Drawing.Size(25, 22)
        Me.ArticlesBrowseButton.TabIndex = 14
        Me.ArticlesBrowseButton.Text = "..."
        Me.ArticlesBrowseButton.UseVisualStyleBackColor = True
        '
        'OverwriteArticlesCheck
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.OverwriteArticlesCheck.Appearance = Appearance5
        Me.OverwriteArticlesCheck.BackColor = System.Drawing.Color.Transparent
        Me.OverwriteArticlesCheck.BitAsociado = 0
        Me.OverwriteArticlesCheck.BloquearEdicion = False
        Me.OverwriteArticlesCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "SobreArticulos", True))
        Me.OverwriteArticlesCheck.Location = New System.Drawing.Point(176, 91)
        Me.OverwriteArticlesCheck.Name = "SobreArticulosTellaNoEditorCheck"
        Me.OverwriteArticlesCheck.Size = New System.Drawing.Size(30, 20)
        Me.OverwriteArticlesCheck.TabIndex = 82
        '
        'SobreArticulosLabel
        '
        Me.SobreArticulosLabel.AutoSize = True
        Me.SobreArticulosLabel.BackColor = System.Drawing.Color.Transparent
        Me.SobreArticulosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SobreArticulosLabel.Location = New System.Drawing.Point(12, 94)
        Me.SobreArticulosLabel.Name = "SobreArticulosLabel"
        Me.SobreArticulosLabel.Size = New System.Drawing.Size(139, 15)
        Me.SobreArticulosLabel.TabIndex = 81
        Me.SobreArticulosLabel.Text = "Sobreescribir Artículos"
        '
        'ArticlesPathEditor
        '
        Me.ArticlesPathEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "RutaArticulos", True))
        Me.ArticlesPathEditor.Location = New System.Drawing.Point(15, 56)
        Me.ArticlesPathEditor.Name = "RutaArticulosTellaNoEditorTexto"
        Me.ArticlesPathEditor.Size = New System.Drawing.Size(320, 22)
        Me.ArticlesPathEditor.TabIndex = 80
        '
        'ArticlesPathLabel
        '
        Me.ArticlesPathLabel.AutoSize = True
        Me.ArticlesPathLabel.BackColor = System.Drawing.Color.Transparent
        Me.ArticlesPathLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticlesPathLabel.Location = New System.Drawing.Point(12, 38)
        Me.ArticlesPathLabel.Name = "RutaArticulosLabel"
        Me.ArticlesPathLabel.Size = New System.Drawing.Size(193, 15)
        Me.ArticlesPathLabel.TabIndex = 79
        Me.ArticlesPathLabel.Text = "Ruta de los Ficheros de Artículos"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.PurchaseNoteBrowseButton)
        Me.GroupBox4.Controls.Add(Me.RutaAlbaCLabel)
        Me.GroupBox4.Controls.Add(Me.RutaAlbaCCMtoEditorTexto)
        Me.GroupBox4.Controls.Add(Me.PurchaseNoteWarehouseEditor)
        Me.GroupBox4.Controls.Add(Me.PurchaseNoteSupplierLabel)
        Me.GroupBox4.Controls.Add(Me.AlbaCAlmacenLabel)
        Me.GroupBox4.Controls.Add(Me.PurchaseNoteSupplierEditor)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(447, 30)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(386, 151)
        Me.GroupBox4.TabIndex = 65
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Albaranes de Compra"
        '
        'PurchaseNoteBrowseButton
        '
        Me.PurchaseNoteBrowseButton.Location = New System.Drawing.Point(345, 51)
        Me.PurchaseNoteBrowseButton.Name = "btn3"
        Me.PurchaseNoteBrowseButton.Size = New System.Drawing.Size(25, 22)
        Me.PurchaseNoteBrowseButton.TabIndex = 4
        Me.PurchaseNoteBrowseButton.Text = "..."
        Me.PurchaseNoteBrowseButton.UseVisualStyleBackColor = True
        '
        'RutaAlbaCLabel
        '
        Me.RutaAlbaCLabel.AutoSize = True
        Me.RutaAlbaCLabel.BackColor = System.Drawing.Color.Transparent
        Me.RutaAlbaCLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RutaAlbaCLabel.Location = New System.Drawing.Point(17, 33)
        Me.RutaAlbaCLabel.Name = "RutaAlbaCLabel"
        Me.RutaAlbaCLabel.Size = New System.Drawing.Size(268, 15)
        Me.RutaAlbaCLabel.TabIndex = 83
        Me.RutaAlbaCLabel.Text = "Ruta de los Ficheros de Albaranes de  Compra"
        '
        'RutaAlbaCCMtoEditorTexto
        '
        Me.RutaAlbaCCMtoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "RutaAlbaC", True))
        Me.RutaAlbaCCMtoEditorTexto.Location = New System.Drawing.Point(20, 51)
        Me.RutaAlbaCCMtoEditorTexto.Name = "RutaAlbaCCMtoEditorTexto"
        Me.RutaAlbaCCMtoEditorTexto.Size = New System.Drawing.Size(319, 22)
        Me.RutaAlbaCCMtoEditorTexto.TabIndex = 84
        '
        'PurchaseNoteWarehouseEditor
        '
        Me.PurchaseNoteWarehouseEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "AlbaCAlmacen", True))
        Me.PurchaseNoteWarehouseEditor.Location = New System.Drawing.Point(248, 119)
        Me.PurchaseNoteWarehouseEditor.Name = "AlbaCAlmacenTellaNoEditorNumerico"
        Me.PurchaseNoteWarehouseEditor.Size = New System.Drawing.Size(91, 22)
        Me.PurchaseNoteWarehouseEditor.TabIndex = 88
        Me.PurchaseNoteWarehouseEditor.Value = Nothing
        '
        'PurchaseNoteSupplierLabel
        '
        Me.PurchaseNoteSupplierLabel.AutoSize = True
        Me.PurchaseNoteSupplierLabel.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseNoteSupplierLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchaseNoteSupplierLabel.Location = New System.Drawing.Point(17, 94)
        Me.PurchaseNoteSupplierLabel.Name = "AlbaCProveedorLabel"
        Me.PurchaseNoteSupplierLabel.Size = New System.Drawing.Size(177, 15)
        Me.PurchaseNoteSupplierLabel.TabIndex = 85
        Me.PurchaseNoteSupplierLabel.Text = "Código Proveedor por Defecto"
        '
        'AlbaCAlmacenLabel
        '
        Me.AlbaCAlmacenLabel.AutoSize = True
        Me.AlbaCAlmacenLabel.BackColor = System.Drawing.Color.Transparent
        Me.AlbaCAlmacenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlbaCAlmacenLabel.Location = New System.Drawing.Point(17, 123)
        Me.AlbaCAlmacenLabel.Name = "AlbaCAlmacenLabel"
        Me.AlbaCAlmacenLabel.Size = New System.Drawing.Size(168, 15)
        Me.AlbaCAlmacenLabel.TabIndex = 87
        Me.AlbaCAlmacenLabel.Text = "Código Almacén por Defecto"
        '
        'PurchaseNoteSupplierEditor
        '
        Me.PurchaseNoteSupplierEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "AlbaCProveedor", True))
        Me.PurchaseNoteSupplierEditor.Location = New System.Drawing.Point(219, 87)
        Me.PurchaseNoteSupplierEditor.Name = "AlbaCProveedorTellaNoEditorNumerico"
        Me.PurchaseNoteSupplierEditor.Size = New System.Drawing.Size(120, 22)
        Me.PurchaseNoteSupplierEditor.TabIndex = 86
        Me.PurchaseNoteSupplierEditor.Value = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.btn1)
        Me.GroupBox1.Controls.Add(Me.ReportFilePathEditor)
        Me.GroupBox1.Controls.Add(Me.FicheroRapportLabel)
        Me.GroupBox1.Controls.Add(Me.RapportTellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.RapportLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(22, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(386, 151)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Rapport"
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(343, 96)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(25, 22)
        Me.btn1.TabIndex = 4
        Me.btn1.Text = "..."
        Me.btn1.UseVisualStyleBackColor = True
        '
        'ReportFilePathEditor
        '
        Me.ReportFilePathEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SettingsBindingSource, "FicheroRapport", True))
        Me.ReportFilePathEditor.Location = New System.Drawing.Point(15, 95)
        Me.ReportFilePathEditor.Name = "FicheroRapportTellaNoEditorTexto"
        Me.ReportFilePathEditor.Size = New System.Drawing.Size(320, 22)
        Me.ReportFilePathEditor.TabIndex = 78
        '
        'FicheroRapportLabel
        '
        Me.FicheroRapportLabel.AutoSize = True
        Me.FicheroRapportLabel.BackColor = System.Drawing.Color.Transparent
        Me.FicheroRapportLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroRapportLabel.Location = New System.Drawing.Point(12, 71)
        Me.FicheroRapportLabel.Name = "FicheroRapportLabel"
        Me.FicheroRapportLabel.Size = New System.Drawing.Size(143, 15)
        Me.FicheroRapportLabel.TabIndex = 77
        Me.FicheroRapportLabel.Text = "Ruta Fichero de Rapport"
        '
        'RapportTellaNoEditorCheck
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.RapportTellaNoEditorCheck.Appearance = Appearance4
        Me.RapportTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.RapportTellaNoEditorCheck.BitAsociado = 0
        Me.RapportTellaNoEditorCheck.BloquearEdicion = False
        Me.RapportTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SettingsBindingSource, "Rapport", True))
        Me.RapportTellaNoEditorCheck.Location = New System.Drawing.Point(176, 37)
        Me.RapportTellaNoEditorCheck.Name = "RapportTellaNoEditorCheck"
        Me.RapportTellaNoEditorCheck.Size = New System.Drawing.Size(28, 20)
        Me.RapportTellaNoEditorCheck.TabIndex = 76
        '
        'RapportLabel
        '
        Me.RapportLabel.AutoSize = True
        Me.RapportLabel.BackColor = System.Drawing.Color.Transparent
        Me.RapportLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RapportLabel.Location = New System.Drawing.Point(12, 37)
        Me.RapportLabel.Name = "RapportLabel"
        Me.RapportLabel.Size = New System.Drawing.Size(149, 15)
        Me.RapportLabel.TabIndex = 75
        Me.RapportLabel.Text = "Crear Fichero de Rapport"
        '
        'MainTabControl
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance1
        Me.MainTabControl.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance3.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance3.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance3.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance3.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance3.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabControl.Appearance = Appearance3
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance2.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabControl.ClientAreaAppearance = Appearance2
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabControl.Location = New System.Drawing.Point(22, 51)
        Me.MainTabControl.Name = "UltraTabControl2"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.MainTabControl.Size = New System.Drawing.Size(866, 377)
        Me.MainTabControl.TabIndex = 35
        Appearance8.BackColor = System.Drawing.Color.White
        UltraTab1.ActiveAppearance = Appearance8
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "Parámetros de Configuración"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(862, 351)
        '
        'FormConfigImportZensalix
        '
        Me.ClientSize = New System.Drawing.Size(916, 450)
        Me.Name = "FormConfigImportZensalix"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImportaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.OffersPathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ArticlesPathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.RutaAlbaCCMtoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseNoteWarehouseEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseNoteSupplierEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ReportFilePathEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ArticlesBrowseButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btn4 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PurchaseNoteBrowseButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsImportaciones As CapaDatos.DsImportaciones
    Friend WithEvents RapportTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ReportFilePathEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ArticlesPathEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents OverwriteArticlesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents RutaAlbaCCMtoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PurchaseNoteSupplierEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PurchaseNoteWarehouseEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents OffersPathEditor As CapaUtil.TellaNoEditorTexto
    Protected WithEvents FileOpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents RutaOfertasLabel As System.Windows.Forms.Label
    Friend WithEvents SobreArticulosLabel As System.Windows.Forms.Label
    Friend WithEvents ArticlesPathLabel As System.Windows.Forms.Label
    Friend WithEvents RutaAlbaCLabel As System.Windows.Forms.Label
    Friend WithEvents PurchaseNoteSupplierLabel As System.Windows.Forms.Label
    Friend WithEvents AlbaCAlmacenLabel As System.Windows.Forms.Label
    Friend WithEvents FicheroRapportLabel As System.Windows.Forms.Label
    Friend WithEvents RapportLabel As System.Windows.Forms.Label
End Class
