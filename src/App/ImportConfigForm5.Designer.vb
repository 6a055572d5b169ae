<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ImportConfigForm5
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.OfertaConIVALabel = New System.Windows.Forms.Label()
        Me.OffersWithVatCheckBox = New System.Windows.Forms.CheckBox()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsImportaciones = New CapaDatos.DsImportaciones()
        Me.OffersPathButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.OffersPathTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DeliveryNotesPathButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.AlbaCProveedorTextBox = New System.Windows.Forms.TextBox()
        Me.RutaAlbaCTextBox = New System.Windows.Forms.TextBox()
        Me.AlbaCAlmacenTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ItemsPathButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SobreArticulosCheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemsPathTextBox = New System.Windows.Forms.TextBox()
        Me.FamArticulosLabel = New System.Windows.Forms.Label()
        Me.FamArticulosTextBox = New System.Windows.Forms.TextBox()
        Me.SubfamArticulosTextBox = New System.Windows.Forms.TextBox()
        Me.DeptoArticulosTextBox = New System.Windows.Forms.TextBox()
        Me.PriceWithVatCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ReportPathButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RapportCheckBox = New System.Windows.Forms.CheckBox()
        Me.FicheroRapportTextBox = New System.Windows.Forms.TextBox()
        Me.CodigoTextBox = New System.Windows.Forms.TextBox()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.FileSelectDialog = New System.Windows.Forms.OpenFileDialog()
        Me.FolderSelectDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsImportaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(868, 562)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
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
        Me.GroupBox5.Controls.Add(Me.OffersWithVatCheckBox)
        Me.GroupBox5.Controls.Add(Me.OffersPathButton)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.OffersPathTextBox)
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
        'OffersWithVatCheckBox
        '
        Me.OffersWithVatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfigBindingSource, "OfertaConIVA", True))
        Me.OffersWithVatCheckBox.Location = New System.Drawing.Point(160, 110)
        Me.OffersWithVatCheckBox.Name = "OfertaConIVACheckBox"
        Me.OffersWithVatCheckBox.Size = New System.Drawing.Size(25, 24)
        Me.OffersWithVatCheckBox.TabIndex = 90
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "DTZensalix2"
        Me.ConfigBindingSource.DataSource = Me.DsImportaciones
        '
        'DsImportaciones
        '
        Me.DsImportaciones.DataSetName = "DsImportaciones"
        Me.DsImportaciones.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OffersPathButton
        '
        Me.OffersPathButton.CausesValidation = False
        Me.OffersPathButton.Cfg01_ControlEnlace = Nothing
        Me.OffersPathButton.Cfg02_TablaSQL = Nothing
        Me.OffersPathButton.Cfg03_ColumnasSQL = "*"
        Me.OffersPathButton.Cfg04_WhereSQL = ""
        Me.OffersPathButton.Cfg05_OrderBySQL = ""
        Me.OffersPathButton.Cfg06_Enlazado_A_Clave = False
        Me.OffersPathButton.Location = New System.Drawing.Point(345, 60)
        Me.OffersPathButton.Name = "btn4"
        Me.OffersPathButton.Size = New System.Drawing.Size(25, 20)
        Me.OffersPathButton.TabIndex = 4
        Me.OffersPathButton.TabStop = False
        Me.OffersPathButton.Text = "..."
        Me.OffersPathButton.UseVisualStyleBackColor = True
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
        'OffersPathTextBox
        '
        Me.OffersPathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "RutaOfertas", True))
        Me.OffersPathTextBox.Location = New System.Drawing.Point(20, 60)
        Me.OffersPathTextBox.Name = "RutaOfertasTextBox"
        Me.OffersPathTextBox.Size = New System.Drawing.Size(318, 21)
        Me.OffersPathTextBox.TabIndex = 17
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.DeliveryNotesPathButton)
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
        'DeliveryNotesPathButton
        '
        Me.DeliveryNotesPathButton.CausesValidation = False
        Me.DeliveryNotesPathButton.Cfg01_ControlEnlace = Nothing
        Me.DeliveryNotesPathButton.Cfg02_TablaSQL = Nothing
        Me.DeliveryNotesPathButton.Cfg03_ColumnasSQL = "*"
        Me.DeliveryNotesPathButton.Cfg04_WhereSQL = ""
        Me.DeliveryNotesPathButton.Cfg05_OrderBySQL = ""
        Me.DeliveryNotesPathButton.Cfg06_Enlazado_A_Clave = False
        Me.DeliveryNotesPathButton.Location = New System.Drawing.Point(345, 51)
        Me.DeliveryNotesPathButton.Name = "btn3"
        Me.DeliveryNotesPathButton.Size = New System.Drawing.Size(25, 20)
        Me.DeliveryNotesPathButton.TabIndex = 4
        Me.DeliveryNotesPathButton.TabStop = False
        Me.DeliveryNotesPathButton.Text = "..."
        Me.DeliveryNotesPathButton.UseVisualStyleBackColor = True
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
        Me.AlbaCProveedorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "AlbaCProveedor", True))
        Me.AlbaCProveedorTextBox.Location = New System.Drawing.Point(226, 89)
        Me.AlbaCProveedorTextBox.Name = "AlbaCProveedorTextBox"
        Me.AlbaCProveedorTextBox.Size = New System.Drawing.Size(112, 21)
        Me.AlbaCProveedorTextBox.TabIndex = 13
        '
        'RutaAlbaCTextBox
        '
        Me.RutaAlbaCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "RutaAlbaC", True))
        Me.RutaAlbaCTextBox.Location = New System.Drawing.Point(20, 51)
        Me.RutaAlbaCTextBox.Name = "RutaAlbaCTextBox"
        Me.RutaAlbaCTextBox.Size = New System.Drawing.Size(318, 21)
        Me.RutaAlbaCTextBox.TabIndex = 11
        '
        'AlbaCAlmacenTextBox
        '
        Me.AlbaCAlmacenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "AlbaCAlmacen", True))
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
        Me.GroupBox2.Controls.Add(Me.ItemsPathButton)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.SobreArticulosCheckBox)
        Me.GroupBox2.Controls.Add(Me.ItemsPathTextBox)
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
        'ItemsPathButton
        '
        Me.ItemsPathButton.CausesValidation = False
        Me.ItemsPathButton.Cfg01_ControlEnlace = Nothing
        Me.ItemsPathButton.Cfg02_TablaSQL = Nothing
        Me.ItemsPathButton.Cfg03_ColumnasSQL = "*"
        Me.ItemsPathButton.Cfg04_WhereSQL = ""
        Me.ItemsPathButton.Cfg05_OrderBySQL = ""
        Me.ItemsPathButton.Cfg06_Enlazado_A_Clave = False
        Me.ItemsPathButton.Location = New System.Drawing.Point(343, 58)
        Me.ItemsPathButton.Name = "btn2"
        Me.ItemsPathButton.Size = New System.Drawing.Size(25, 20)
        Me.ItemsPathButton.TabIndex = 14
        Me.ItemsPathButton.TabStop = False
        Me.ItemsPathButton.Text = "..."
        Me.ItemsPathButton.UseVisualStyleBackColor = True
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
        Me.SobreArticulosCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfigBindingSource, "SobreArticulos", True))
        Me.SobreArticulosCheckBox.Location = New System.Drawing.Point(166, 219)
        Me.SobreArticulosCheckBox.Name = "SobreArticulosCheckBox"
        Me.SobreArticulosCheckBox.Size = New System.Drawing.Size(24, 24)
        Me.SobreArticulosCheckBox.TabIndex = 9
        '
        'ItemsPathTextBox
        '
        Me.ItemsPathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "RutaArticulos", True))
        Me.ItemsPathTextBox.Location = New System.Drawing.Point(15, 58)
        Me.ItemsPathTextBox.Name = "RutaArticulosTextBox"
        Me.ItemsPathTextBox.Size = New System.Drawing.Size(320, 21)
        Me.ItemsPathTextBox.TabIndex = 7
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
        Me.FamArticulosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "FamArticulos", True))
        Me.FamArticulosTextBox.Location = New System.Drawing.Point(145, 94)
        Me.FamArticulosTextBox.Name = "FamArticulosTextBox"
        Me.FamArticulosTextBox.Size = New System.Drawing.Size(66, 21)
        Me.FamArticulosTextBox.TabIndex = 19
        '
        'SubfamArticulosTextBox
        '
        Me.SubfamArticulosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "SubfamArticulos", True))
        Me.SubfamArticulosTextBox.Location = New System.Drawing.Point(145, 125)
        Me.SubfamArticulosTextBox.Name = "SubfamArticulosTextBox"
        Me.SubfamArticulosTextBox.Size = New System.Drawing.Size(66, 21)
        Me.SubfamArticulosTextBox.TabIndex = 21
        '
        'DeptoArticulosTextBox
        '
        Me.DeptoArticulosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "DeptoArticulos", True))
        Me.DeptoArticulosTextBox.Location = New System.Drawing.Point(145, 154)
        Me.DeptoArticulosTextBox.Name = "DeptoArticulosTextBox"
        Me.DeptoArticulosTextBox.Size = New System.Drawing.Size(66, 21)
        Me.DeptoArticulosTextBox.TabIndex = 23
        '
        'PriceWithVatCheckBox
        '
        Me.PriceWithVatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfigBindingSource, "PrecioConIVA", True))
        Me.PriceWithVatCheckBox.Location = New System.Drawing.Point(166, 189)
        Me.PriceWithVatCheckBox.Name = "PrecioConIVACheckBox"
        Me.PriceWithVatCheckBox.Size = New System.Drawing.Size(24, 24)
        Me.PriceWithVatCheckBox.TabIndex = 25
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.ReportPathButton)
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
        'ReportPathButton
        '
        Me.ReportPathButton.CausesValidation = False
        Me.ReportPathButton.Cfg01_ControlEnlace = Nothing
        Me.ReportPathButton.Cfg02_TablaSQL = Nothing
        Me.ReportPathButton.Cfg03_ColumnasSQL = "*"
        Me.ReportPathButton.Cfg04_WhereSQL = ""
        Me.ReportPathButton.Cfg05_OrderBySQL = ""
        Me.ReportPathButton.Cfg06_Enlazado_A_Clave = False
        Me.ReportPathButton.Location = New System.Drawing.Point(341, 94)
        Me.ReportPathButton.Name = "btn1"
        Me.ReportPathButton.Size = New System.Drawing.Size(25, 20)
        Me.ReportPathButton.TabIndex = 80
        Me.ReportPathButton.TabStop = False
        Me.ReportPathButton.Text = "..."
        Me.ReportPathButton.UseVisualStyleBackColor = True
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
        Me.RapportCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfigBindingSource, "Rapport", True))
        Me.RapportCheckBox.Location = New System.Drawing.Point(184, 27)
        Me.RapportCheckBox.Name = "RapportCheckBox"
        Me.RapportCheckBox.Size = New System.Drawing.Size(27, 24)
        Me.RapportCheckBox.TabIndex = 3
        '
        'FicheroRapportTextBox
        '
        Me.FicheroRapportTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "FicheroRapport", True))
        Me.FicheroRapportTextBox.Location = New System.Drawing.Point(20, 94)
        Me.FicheroRapportTextBox.Name = "FicheroRapportTextBox"
        Me.FicheroRapportTextBox.Size = New System.Drawing.Size(315, 21)
        Me.FicheroRapportTextBox.TabIndex = 5
        '
        'CodigoTextBox
        '
        Me.CodigoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "Codigo", True))
        Me.CodigoTextBox.Location = New System.Drawing.Point(14, 3)
        Me.CodigoTextBox.Name = "CodigoTextBox"
        Me.CodigoTextBox.Size = New System.Drawing.Size(57, 21)
        Me.CodigoTextBox.TabIndex = 1
        Me.CodigoTextBox.Visible = False
        '
        'MainTabControl
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance2
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance1.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance1.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance1.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance1.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabControl.Appearance = Appearance1
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabControl.ClientAreaAppearance = Appearance3
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabControl.Location = New System.Drawing.Point(21, 55)
        Me.MainTabControl.Name = "UltraTabControl2"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.MainTabControl.Size = New System.Drawing.Size(827, 478)
        Me.MainTabControl.TabIndex = 36
        Appearance4.BackColor = System.Drawing.Color.White
        UltraTab1.ActiveAppearance = Appearance4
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
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(823, 452)
        '
        'ImportConfigForm5
        '
        Me.ClientSize = New System.Drawing.Size(868, 562)
        Me.Name = "FormConfigImportZensalix2"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImportaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents CodigoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsImportaciones As CapaDatos.DsImportaciones
    Friend WithEvents RapportCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FicheroRapportTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemsPathTextBox As TextBox
    Friend WithEvents SobreArticulosCheckBox As CheckBox
    Friend WithEvents RutaAlbaCTextBox As TextBox
    Friend WithEvents AlbaCProveedorTextBox As TextBox
    Friend WithEvents AlbaCAlmacenTextBox As TextBox
    Friend WithEvents OffersPathTextBox As TextBox
    Friend WithEvents FamArticulosTextBox As TextBox
    Friend WithEvents SubfamArticulosTextBox As TextBox
    Friend WithEvents DeptoArticulosTextBox As TextBox
    Friend WithEvents PriceWithVatCheckBox As CheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ReportPathButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ItemsPathButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents DeliveryNotesPathButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents OffersPathButton As CapaUtil.TellaNoBotonBuscador
    Protected WithEvents FileSelectDialog As OpenFileDialog
    Friend WithEvents FolderSelectDialog As FolderBrowserDialog
    Friend WithEvents OffersWithVatCheckBox As CheckBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents FamArticulosLabel As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents OfertaConIVALabel As Label
End Class
