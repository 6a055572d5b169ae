<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportConfigForm2
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.OfertaConIVALabel = New System.Windows.Forms.Label
        Me.OfferWithVatCheckBox = New System.Windows.Forms.CheckBox
        Me.ImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsImportaciones = New CapaDatos.DsImportaciones
        Me.btn4 = New CapaUtil.TellaNoBotonBuscador
        Me.Label11 = New System.Windows.Forms.Label
        Me.OfertasPathTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.PurchaseSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.AlbaCProveedorTextBox = New System.Windows.Forms.TextBox
        Me.RutaAlbaCTextBox = New System.Windows.Forms.TextBox
        Me.AlbaCAlmacenTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ArticlesSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.SobreArticulosCheckBox = New System.Windows.Forms.CheckBox
        Me.ArticlesPathTextBox = New System.Windows.Forms.TextBox
        Me.FamArticulosLabel = New System.Windows.Forms.Label
        Me.FamArticulosTextBox = New System.Windows.Forms.TextBox
        Me.SubfamArticulosTextBox = New System.Windows.Forms.TextBox
        Me.DeptoArticulosTextBox = New System.Windows.Forms.TextBox
        Me.PriceWithVatCheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btn1 = New CapaUtil.TellaNoBotonBuscador
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.RapportCheckBox = New System.Windows.Forms.CheckBox
        Me.FicheroRapportTextBox = New System.Windows.Forms.TextBox
        Me.CodigoTextBox = New System.Windows.Forms.TextBox
        Me.ConfigTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.ReportFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.DestinationFolderDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsImportaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ConfigTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConfigTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ConfigTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(868, 562)
        Me.PanelPpal.Controls.SetChildIndex(Me.ConfigTabs, 0)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox5)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl3.Controls.Add(Me.CodigoTextBox)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(823, 452)
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.OfertaConIVALabel)
        Me.GroupBox5.Controls.Add(Me.OfferWithVatCheckBox)
        Me.GroupBox5.Controls.Add(Me.btn4)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.OfertasPathTextBox)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(423, 186)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(390, 252)
        Me.GroupBox5.TabIndex = 74
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ofertas"
        '
        'OfertaConIVALabel
        '
        Me.OfertaConIVALabel.AutoSize = True
        Me.OfertaConIVALabel.Location = New System.Drawing.Point(17, 114)
        Me.OfertaConIVALabel.Name = "OfertaConIVALabel"
        Me.OfertaConIVALabel.Size = New System.Drawing.Size(89, 15)
        Me.OfertaConIVALabel.TabIndex = 89
        Me.OfertaConIVALabel.Text = "Oferta Con IVA"
        '
        'OfferWithVatCheckBox
        '
        Me.OfferWithVatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "OfertaConIVA", True))
        Me.OfferWithVatCheckBox.Location = New System.Drawing.Point(160, 110)
        Me.OfferWithVatCheckBox.Name = "OfertaConIVACheckBox"
        Me.OfferWithVatCheckBox.Size = New System.Drawing.Size(25, 24)
        Me.OfferWithVatCheckBox.TabIndex = 90
        '
        'ImportBindingSource
        '
        Me.ImportBindingSource.DataMember = "DTZensalix5"
        Me.ImportBindingSource.DataSource = Me.DsImportaciones
        '
        'DsImportaciones
        '
        Me.DsImportaciones.DataSetName = "DsImportaciones"
        Me.DsImportaciones.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.btn4.Location = New System.Drawing.Point(345, 60)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(25, 20)
        Me.btn4.TabIndex = 4
        Me.btn4.TabStop = False
        Me.btn4.Text = "..."
        Me.btn4.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(17, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(185, 15)
        Me.Label11.TabIndex = 89
        Me.Label11.Text = "Ruta de los Ficheros de Ofertas"
        '
        'OfertasPathTextBox
        '
        Me.OfertasPathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImportBindingSource, "RutaOfertas", True))
        Me.OfertasPathTextBox.Location = New System.Drawing.Point(20, 60)
        Me.OfertasPathTextBox.Name = "RutaOfertasTextBox"
        Me.OfertasPathTextBox.Size = New System.Drawing.Size(318, 21)
        Me.OfertasPathTextBox.TabIndex = 17
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.PurchaseSearchButton)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.AlbaCProveedorTextBox)
        Me.GroupBox4.Controls.Add(Me.RutaAlbaCTextBox)
        Me.GroupBox4.Controls.Add(Me.AlbaCAlmacenTextBox)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(423, 29)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(386, 151)
        Me.GroupBox4.TabIndex = 66
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Albaranes de Compra"
        '
        'PurchaseSearchButton
        '
        Me.PurchaseSearchButton.CausesValidation = False
        Me.PurchaseSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PurchaseSearchButton.Cfg02_TablaSQL = Nothing
        Me.PurchaseSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PurchaseSearchButton.Cfg04_WhereSQL = ""
        Me.PurchaseSearchButton.Cfg05_OrderBySQL = ""
        Me.PurchaseSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PurchaseSearchButton.Location = New System.Drawing.Point(345, 51)
        Me.PurchaseSearchButton.Name = "btn3"
        Me.PurchaseSearchButton.Size = New System.Drawing.Size(25, 20)
        Me.PurchaseSearchButton.TabIndex = 4
        Me.PurchaseSearchButton.TabStop = False
        Me.PurchaseSearchButton.Text = "..."
        Me.PurchaseSearchButton.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(17, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(268, 15)
        Me.Label8.TabIndex = 83
        Me.Label8.Text = "Ruta de los Ficheros de Albaranes de  Compra"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(17, 94)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(177, 15)
        Me.Label9.TabIndex = 85
        Me.Label9.Text = "Código Proveedor por Defecto"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(17, 123)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(168, 15)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "Código Almacén por Defecto"
        '
        'AlbaCProveedorTextBox
        '
        Me.AlbaCProveedorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImportBindingSource, "AlbaCProveedor", True))
        Me.AlbaCProveedorTextBox.Location = New System.Drawing.Point(226, 89)
        Me.AlbaCProveedorTextBox.Name = "AlbaCProveedorTextBox"
        Me.AlbaCProveedorTextBox.Size = New System.Drawing.Size(112, 21)
        Me.AlbaCProveedorTextBox.TabIndex = 13
        '
        'RutaAlbaCTextBox
        '
        Me.RutaAlbaCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImportBindingSource, "RutaAlbaC", True))
        Me.RutaAlbaCTextBox.Location = New System.Drawing.Point(20, 51)
        Me.RutaAlbaCTextBox.Name = "RutaAlbaCTextBox"
        Me.RutaAlbaCTextBox.Size = New System.Drawing.Size(318, 21)
        Me.RutaAlbaCTextBox.TabIndex = 11
        '
        'AlbaCAlmacenTextBox
        '
        Me.AlbaCAlmacenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImportBindingSource, "AlbaCAlmacen", True))
        Me.AlbaCAlmacenTextBox.Location = New System.Drawing.Point(251, 118)
        Me.AlbaCAlmacenTextBox.Name = "AlbaCAlmacenTextBox"
        Me.AlbaCAlmacenTextBox.Size = New System.Drawing.Size(87, 21)
        Me.AlbaCAlmacenTextBox.TabIndex = 15
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ArticlesSearchButton)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.SobreArticulosCheckBox)
        Me.GroupBox2.Controls.Add(Me.ArticlesPathTextBox)
        Me.GroupBox2.Controls.Add(Me.FamArticulosLabel)
        Me.GroupBox2.Controls.Add(Me.FamArticulosTextBox)
        Me.GroupBox2.Controls.Add(Me.SubfamArticulosTextBox)
        Me.GroupBox2.Controls.Add(Me.DeptoArticulosTextBox)
        Me.GroupBox2.Controls.Add(Me.PriceWithVatCheckBox)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 186)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(386, 252)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Artículos y Códigos Alternativos"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 193)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 15)
        Me.Label7.TabIndex = 84
        Me.Label7.Text = "Precio con IVA"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 15)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "Cód. Departamento"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 15)
        Me.Label5.TabIndex = 82
        Me.Label5.Text = "Cód. Subfamilia"
        '
        'ArticlesSearchButton
        '
        Me.ArticlesSearchButton.CausesValidation = False
        Me.ArticlesSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ArticlesSearchButton.Cfg02_TablaSQL = Nothing
        Me.ArticlesSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ArticlesSearchButton.Cfg04_WhereSQL = ""
        Me.ArticlesSearchButton.Cfg05_OrderBySQL = ""
        Me.ArticlesSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ArticlesSearchButton.Location = New System.Drawing.Point(343, 58)
        Me.ArticlesSearchButton.Name = "btn2"
        Me.ArticlesSearchButton.Size = New System.Drawing.Size(25, 20)
        Me.ArticlesSearchButton.TabIndex = 14
        Me.ArticlesSearchButton.TabStop = False
        Me.ArticlesSearchButton.Text = "..."
        Me.ArticlesSearchButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 223)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 15)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "Sobreescribir Artículos"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(193, 15)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Ruta de los Ficheros de Artículos"
        '
        'SobreArticulosCheckBox
        '
        Me.SobreArticulosCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "SobreArticulos", True))
        Me.SobreArticulosCheckBox.Location = New System.Drawing.Point(166, 219)
        Me.SobreArticulosCheckBox.Name = "SobreArticulosCheckBox"
        Me.SobreArticulosCheckBox.Size = New System.Drawing.Size(24, 24)
        Me.SobreArticulosCheckBox.TabIndex = 9
        '
        'ArticlesPathTextBox
        '
        Me.ArticlesPathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImportBindingSource, "RutaArticulos", True))
        Me.ArticlesPathTextBox.Location = New System.Drawing.Point(15, 58)
        Me.ArticlesPathTextBox.Name = "RutaArticulosTextBox"
        Me.ArticlesPathTextBox.Size = New System.Drawing.Size(320, 21)
        Me.ArticlesPathTextBox.TabIndex = 7
        '
        'FamArticulosLabel
        '
        Me.FamArticulosLabel.AutoSize = True
        Me.FamArticulosLabel.Location = New System.Drawing.Point(12, 96)
        Me.FamArticulosLabel.Name = "FamArticulosLabel"
        Me.FamArticulosLabel.Size = New System.Drawing.Size(75, 15)
        Me.FamArticulosLabel.TabIndex = 18
        Me.FamArticulosLabel.Text = "Cód. Familia"
        '
        'FamArticulosTextBox
        '
        Me.FamArticulosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImportBindingSource, "FamArticulos", True))
        Me.FamArticulosTextBox.Location = New System.Drawing.Point(145, 94)
        Me.FamArticulosTextBox.Name = "FamArticulosTextBox"
        Me.FamArticulosTextBox.Size = New System.Drawing.Size(66, 21)
        Me.FamArticulosTextBox.TabIndex = 19
        '
        'SubfamArticulosTextBox
        '
        Me.SubfamArticulosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImportBindingSource, "SubfamArticulos", True))
        Me.SubfamArticulosTextBox.Location = New System.Drawing.Point(145, 125)
        Me.SubfamArticulosTextBox.Name = "SubfamArticulosTextBox"
        Me.SubfamArticulosTextBox.Size = New System.Drawing.Size(66, 21)
        Me.SubfamArticulosTextBox.TabIndex = 21
        '
        'DeptoArticulosTextBox
        '
        Me.DeptoArticulosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImportBindingSource, "DeptoArticulos", True))
        Me.DeptoArticulosTextBox.Location = New System.Drawing.Point(145, 154)
        Me.DeptoArticulosTextBox.Name = "DeptoArticulosTextBox"
        Me.DeptoArticulosTextBox.Size = New System.Drawing.Size(66, 21)
        Me.DeptoArticulosTextBox.TabIndex = 23
        '
        'PriceWithVatCheckBox
        '
        Me.PriceWithVatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "PrecioConIVA", True))
        Me.PriceWithVatCheckBox.Location = New System.Drawing.Point(166, 189)
        Me.PriceWithVatCheckBox.Name = "PrecioConIVACheckBox"
        Me.PriceWithVatCheckBox.Size = New System.Drawing.Size(24, 24)
        Me.PriceWithVatCheckBox.TabIndex = 25
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.btn1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.RapportCheckBox)
        Me.GroupBox1.Controls.Add(Me.FicheroRapportTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(386, 151)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Rapport"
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
        Me.btn1.Location = New System.Drawing.Point(341, 94)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(25, 20)
        Me.btn1.TabIndex = 80
        Me.btn1.TabStop = False
        Me.btn1.Text = "..."
        Me.btn1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 15)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "Ruta Fichero de Rapport"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(149, 15)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "Crear Fichero de Rapport"
        '
        'RapportCheckBox
        '
        Me.RapportCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "Rapport", True))
        Me.RapportCheckBox.Location = New System.Drawing.Point(184, 27)
        Me.RapportCheckBox.Name = "RapportCheckBox"
        Me.RapportCheckBox.Size = New System.Drawing.Size(27, 24)
        Me.RapportCheckBox.TabIndex = 3
        '
        'FicheroRapportTextBox
        '
        Me.FicheroRapportTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImportBindingSource, "FicheroRapport", True))
        Me.FicheroRapportTextBox.Location = New System.Drawing.Point(20, 94)
        Me.FicheroRapportTextBox.Name = "FicheroRapportTextBox"
        Me.FicheroRapportTextBox.Size = New System.Drawing.Size(315, 21)
        Me.FicheroRapportTextBox.TabIndex = 5
        '
        'CodigoTextBox
        '
        Me.CodigoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImportBindingSource, "Codigo", True))
        Me.CodigoTextBox.Location = New System.Drawing.Point(14, 3)
        Me.CodigoTextBox.Name = "CodigoTextBox"
        Me.CodigoTextBox.Size = New System.Drawing.Size(57, 21)
        Me.CodigoTextBox.TabIndex = 1
        Me.CodigoTextBox.Visible = False
        '
        'ConfigTabs
        '
        Appearance26.BackColor = System.Drawing.Color.White
        Me.ConfigTabs.ActiveTabAppearance = Appearance26
        Me.ConfigTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance23.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ConfigTabs.Appearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ConfigTabs.ClientAreaAppearance = Appearance24
        Me.ConfigTabs.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.ConfigTabs.Controls.Add(Me.UltraTabPageControl3)
        Me.ConfigTabs.Location = New System.Drawing.Point(21, 55)
        Me.ConfigTabs.Name = "UltraTabControl2"
        Me.ConfigTabs.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.ConfigTabs.Size = New System.Drawing.Size(827, 478)
        Me.ConfigTabs.TabIndex = 36
        Appearance25.BackColor = System.Drawing.Color.White
        UltraTab5.ActiveAppearance = Appearance25
        UltraTab5.TabPage = Me.UltraTabPageControl3
        UltraTab5.Text = "Parámetros de Configuración"
        Me.ConfigTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab5})
        Me.ConfigTabs.TabStop = False
        Me.ConfigTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(823, 452)
        '
        'ImportConfigForm2
        '
        Me.ClientSize = New System.Drawing.Size(868, 562)
        Me.Name = "FormConfigImportZensalix5"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.ImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImportaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ConfigTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConfigTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConfigTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents CodigoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsImportaciones As CapaDatos.DsImportaciones
    Friend WithEvents RapportCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FicheroRapportTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ArticlesPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SobreArticulosCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RutaAlbaCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AlbaCProveedorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AlbaCAlmacenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OfertasPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FamArticulosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubfamArticulosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeptoArticulosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceWithVatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ArticlesSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PurchaseSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btn4 As CapaUtil.TellaNoBotonBuscador
    Protected WithEvents ReportFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DestinationFolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OfferWithVatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FamArticulosLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OfertaConIVALabel As System.Windows.Forms.Label
End Class
