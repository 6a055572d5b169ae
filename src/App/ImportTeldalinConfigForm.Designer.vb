<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportTeldalinConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ArticulosBrowseButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ImportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsImportaciones As CapaDatos.DsImportaciones
    Friend WithEvents RapportTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents RapportFileEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ArticulosFileEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ArticulosFamiliaEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticulosSubfamiliaEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticulosDepartamentoEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SobreArticulosCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AlternativosFileEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents FicheroAlbaCCMtoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents AlbaCProveedorEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AlbaCAlmacenEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents OfertasFileEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents AlternativosBrowseButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btn4 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents OfertasBrowseButton As CapaUtil.TellaNoBotonBuscador
    Protected WithEvents ImportOpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FolderPicker As System.Windows.Forms.FolderBrowserDialog
    Private FicheroAlternativosLabel As System.Windows.Forms.Label
    Private FicheroAlbaCLabel As System.Windows.Forms.Label
    Private AlbaCProveedorLabel As System.Windows.Forms.Label
    Private AlbaCAlmacenLabel As System.Windows.Forms.Label
    Private FicheroOfertasLabel As System.Windows.Forms.Label
    Private FicheroArticulosLabel As System.Windows.Forms.Label
    Private ArtDepartamentoLabel As System.Windows.Forms.Label
    Private ArtSubfamiliaLabel As System.Windows.Forms.Label
    Private ArtFamiliaLabel As System.Windows.Forms.Label
    Private FicheroRapportLabel As System.Windows.Forms.Label
    Friend WithEvents SobreArticulosLabel As System.Windows.Forms.Label
    Friend WithEvents RapportLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents UdSupBrowseButton As CapaUtil.TellaNoBotonBuscador
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FicheroUdSupTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents IvaE As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IvaL As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IvaR As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IvaN As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IvaELabel As System.Windows.Forms.Label
    Friend WithEvents IvaLLabel As System.Windows.Forms.Label
    Friend WithEvents IvaRLabel As System.Windows.Forms.Label
    Friend WithEvents IvaNLabel As System.Windows.Forms.Label
    Friend WithEvents FamiliasGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FamiliasBrowseButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents OverwriteFamiliasCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FamiliasFileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SobreFamiliasLabel As System.Windows.Forms.Label
    Friend WithEvents FicheroFamiliasLabel As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.FamiliasGroupBox = New System.Windows.Forms.GroupBox()
        Me.SobreFamiliasLabel = New System.Windows.Forms.Label()
        Me.OverwriteFamiliasCheck = New System.Windows.Forms.CheckBox()
        Me.ImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsImportaciones = New CapaDatos.DsImportaciones()
        Me.FicheroFamiliasLabel = New System.Windows.Forms.Label()
        Me.FamiliasFileTextBox = New System.Windows.Forms.TextBox()
        Me.FamiliasBrowseButton = New CapaUtil.TellaNoBotonBuscador()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.IvaELabel = New System.Windows.Forms.Label()
        Me.IvaE = New CapaUtil.TellaNoEditorNumerico()
        Me.IvaLLabel = New System.Windows.Forms.Label()
        Me.IvaL = New CapaUtil.TellaNoEditorNumerico()
        Me.IvaRLabel = New System.Windows.Forms.Label()
        Me.IvaR = New CapaUtil.TellaNoEditorNumerico()
        Me.IvaNLabel = New System.Windows.Forms.Label()
        Me.IvaN = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.UdSupBrowseButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FicheroUdSupTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.OfertasBrowseButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FicheroOfertasLabel = New System.Windows.Forms.Label()
        Me.OfertasFileEditor = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btn4 = New CapaUtil.TellaNoBotonBuscador()
        Me.FicheroAlbaCLabel = New System.Windows.Forms.Label()
        Me.FicheroAlbaCCMtoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.AlbaCAlmacenEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.AlbaCAlmacenLabel = New System.Windows.Forms.Label()
        Me.AlbaCProveedorEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.AlbaCProveedorLabel = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AlternativosBrowseButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FicheroAlternativosLabel = New System.Windows.Forms.Label()
        Me.AlternativosFileEditor = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FicheroArticulosLabel = New System.Windows.Forms.Label()
        Me.SobreArticulosCheck = New CapaUtil.TellaNoEditorCheck()
        Me.SobreArticulosLabel = New System.Windows.Forms.Label()
        Me.ArticulosDepartamentoEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ArtDepartamentoLabel = New System.Windows.Forms.Label()
        Me.ArticulosSubfamiliaEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ArtSubfamiliaLabel = New System.Windows.Forms.Label()
        Me.ArticulosFamiliaEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ArtFamiliaLabel = New System.Windows.Forms.Label()
        Me.ArticulosFileEditor = New CapaUtil.TellaNoEditorTexto()
        Me.ArticulosBrowseButton = New CapaUtil.TellaNoBotonBuscador()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RapportTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.RapportFileEditor = New CapaUtil.TellaNoEditorTexto()
        Me.FicheroRapportLabel = New System.Windows.Forms.Label()
        Me.RapportLabel = New System.Windows.Forms.Label()
        Me.btn1 = New CapaUtil.TellaNoBotonBuscador()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ImportOpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.FolderPicker = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.FamiliasGroupBox.SuspendLayout()
        CType(Me.ImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsImportaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.IvaE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.FicheroUdSupTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.OfertasFileEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.FicheroAlbaCCMtoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbaCAlmacenEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbaCProveedorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.AlternativosFileEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ArticulosDepartamentoEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosSubfamiliaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosFamiliaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosFileEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.RapportFileEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(826, 523)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.FamiliasGroupBox)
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
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(799, 456)
        '
        'FamiliasGroupBox
        '
        Me.FamiliasGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.FamiliasGroupBox.Controls.Add(Me.SobreFamiliasLabel)
        Me.FamiliasGroupBox.Controls.Add(Me.OverwriteFamiliasCheck)
        Me.FamiliasGroupBox.Controls.Add(Me.FicheroFamiliasLabel)
        Me.FamiliasGroupBox.Controls.Add(Me.FamiliasFileTextBox)
        Me.FamiliasGroupBox.Controls.Add(Me.FamiliasBrowseButton)
        Me.FamiliasGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamiliasGroupBox.Location = New System.Drawing.Point(433, 347)
        Me.FamiliasGroupBox.Name = "GroupBox8"
        Me.FamiliasGroupBox.Size = New System.Drawing.Size(357, 102)
        Me.FamiliasGroupBox.TabIndex = 75
        Me.FamiliasGroupBox.TabStop = False
        Me.FamiliasGroupBox.Text = "Familias"
        '
        'SobreFamiliasLabel
        '
        Me.SobreFamiliasLabel.AutoSize = True
        Me.SobreFamiliasLabel.Location = New System.Drawing.Point(47, 70)
        Me.SobreFamiliasLabel.Name = "SobreFamiliasLabel"
        Me.SobreFamiliasLabel.Size = New System.Drawing.Size(198, 15)
        Me.SobreFamiliasLabel.TabIndex = 5
        Me.SobreFamiliasLabel.Text = "Sobreescribir Familias Existentes"
        '
        'OverwriteFamiliasCheck
        '
        Me.OverwriteFamiliasCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ImportBindingSource, "SobreFamilias", True))
        Me.OverwriteFamiliasCheck.Location = New System.Drawing.Point(18, 65)
        Me.OverwriteFamiliasCheck.Name = "SobreFamiliasCheckBox"
        Me.OverwriteFamiliasCheck.Size = New System.Drawing.Size(23, 24)
        Me.OverwriteFamiliasCheck.TabIndex = 6
        '
        'ImportBindingSource
        '
        Me.ImportBindingSource.DataMember = "DTTeldalin"
        Me.ImportBindingSource.DataSource = Me.DsImportaciones
        '
        'DsImportaciones
        '
        Me.DsImportaciones.DataSetName = "DsImportaciones"
        Me.DsImportaciones.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FicheroFamiliasLabel
        '
        Me.FicheroFamiliasLabel.AutoSize = True
        Me.FicheroFamiliasLabel.Location = New System.Drawing.Point(15, 21)
        Me.FicheroFamiliasLabel.Name = "FicheroFamiliasLabel"
        Me.FicheroFamiliasLabel.Size = New System.Drawing.Size(99, 15)
        Me.FicheroFamiliasLabel.TabIndex = 4
        Me.FicheroFamiliasLabel.Text = "Fichero Familias"
        '
        'FamiliasFileTextBox
        '
        Me.FamiliasFileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImportBindingSource, "FicheroFamilias", True))
        Me.FamiliasFileTextBox.Location = New System.Drawing.Point(18, 39)
        Me.FamiliasFileTextBox.Name = "FicheroFamiliasTextBox"
        Me.FamiliasFileTextBox.Size = New System.Drawing.Size(288, 21)
        Me.FamiliasFileTextBox.TabIndex = 5
        '
        'FamiliasBrowseButton
        '
        Me.FamiliasBrowseButton.Location = New System.Drawing.Point(312, 39)
        Me.FamiliasBrowseButton.Name = "btn7"
        Me.FamiliasBrowseButton.Size = New System.Drawing.Size(25, 22)
        Me.FamiliasBrowseButton.TabIndex = 4
        Me.FamiliasBrowseButton.Text = "..."
        Me.FamiliasBrowseButton.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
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
        Me.GroupBox7.Size = New System.Drawing.Size(769, 54)
        Me.GroupBox7.TabIndex = 53
        Me.GroupBox7.TabStop = False
        '
        'IvaELabel
        '
        Me.IvaELabel.AutoSize = True
        Me.IvaELabel.Location = New System.Drawing.Point(545, 24)
        Me.IvaELabel.Name = "IvaELabel"
        Me.IvaELabel.Size = New System.Drawing.Size(65, 15)
        Me.IvaELabel.TabIndex = 6
        Me.IvaELabel.Text = "Iva Exento"
        '
        'IvaE
        '
        Me.IvaE.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "IvaE", True))
        Me.IvaE.Location = New System.Drawing.Point(626, 20)
        Me.IvaE.Name = "IvaE"
        Me.IvaE.Size = New System.Drawing.Size(63, 22)
        Me.IvaE.TabIndex = 7
        Me.IvaE.Value = Nothing
        '
        'IvaLLabel
        '
        Me.IvaLLabel.AutoSize = True
        Me.IvaLLabel.Location = New System.Drawing.Point(336, 24)
        Me.IvaLLabel.Name = "IvaLLabel"
        Me.IvaLLabel.Size = New System.Drawing.Size(110, 15)
        Me.IvaLLabel.TabIndex = 4
        Me.IvaLLabel.Text = "Iva Superreducido"
        '
        'IvaL
        '
        Me.IvaL.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "IvaL", True))
        Me.IvaL.Location = New System.Drawing.Point(452, 20)
        Me.IvaL.Name = "IvaL"
        Me.IvaL.Size = New System.Drawing.Size(63, 22)
        Me.IvaL.TabIndex = 5
        Me.IvaL.Value = Nothing
        '
        'IvaRLabel
        '
        Me.IvaRLabel.AutoSize = True
        Me.IvaRLabel.Location = New System.Drawing.Point(168, 24)
        Me.IvaRLabel.Name = "IvaRLabel"
        Me.IvaRLabel.Size = New System.Drawing.Size(79, 15)
        Me.IvaRLabel.TabIndex = 2
        Me.IvaRLabel.Text = "Iva Reducido"
        '
        'IvaR
        '
        Me.IvaR.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "IvaR", True))
        Me.IvaR.Location = New System.Drawing.Point(253, 20)
        Me.IvaR.Name = "IvaR"
        Me.IvaR.Size = New System.Drawing.Size(61, 22)
        Me.IvaR.TabIndex = 3
        Me.IvaR.Value = Nothing
        '
        'IvaNLabel
        '
        Me.IvaNLabel.AutoSize = True
        Me.IvaNLabel.Location = New System.Drawing.Point(13, 24)
        Me.IvaNLabel.Name = "IvaNLabel"
        Me.IvaNLabel.Size = New System.Drawing.Size(67, 15)
        Me.IvaNLabel.TabIndex = 0
        Me.IvaNLabel.Text = "Iva Normal"
        '
        'IvaN
        '
        Me.IvaN.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "IvaN", True))
        Me.IvaN.Location = New System.Drawing.Point(86, 20)
        Me.IvaN.Name = "IvaN"
        Me.IvaN.Size = New System.Drawing.Size(61, 22)
        Me.IvaN.TabIndex = 1
        Me.IvaN.Value = Nothing
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.UdSupBrowseButton)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.FicheroUdSupTellaNoEditorTexto)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(433, 273)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(351, 68)
        Me.GroupBox6.TabIndex = 74
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Actualización Unidad Superior"
        '
        'UdSupBrowseButton
        '
        Me.UdSupBrowseButton.Location = New System.Drawing.Point(312, 37)
        Me.UdSupBrowseButton.Name = "btn6"
        Me.UdSupBrowseButton.Size = New System.Drawing.Size(25, 22)
        Me.UdSupBrowseButton.TabIndex = 4
        Me.UdSupBrowseButton.Text = "..."
        Me.UdSupBrowseButton.UseVisualStyleBackColor = True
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
        Me.FicheroUdSupTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroUdSup", True))
        Me.FicheroUdSupTellaNoEditorTexto.Location = New System.Drawing.Point(18, 36)
        Me.FicheroUdSupTellaNoEditorTexto.Name = "FicheroUdSupTellaNoEditorTexto"
        Me.FicheroUdSupTellaNoEditorTexto.Size = New System.Drawing.Size(288, 22)
        Me.FicheroUdSupTellaNoEditorTexto.TabIndex = 72
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "Codigo", True))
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
        Me.GroupBox5.Controls.Add(Me.OfertasBrowseButton)
        Me.GroupBox5.Controls.Add(Me.FicheroOfertasLabel)
        Me.GroupBox5.Controls.Add(Me.OfertasFileEditor)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(433, 200)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(351, 68)
        Me.GroupBox5.TabIndex = 73
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ofertas"
        '
        'OfertasBrowseButton
        '
        Me.OfertasBrowseButton.Location = New System.Drawing.Point(312, 37)
        Me.OfertasBrowseButton.Name = "btn5"
        Me.OfertasBrowseButton.Size = New System.Drawing.Size(25, 22)
        Me.OfertasBrowseButton.TabIndex = 4
        Me.OfertasBrowseButton.Text = "..."
        Me.OfertasBrowseButton.UseVisualStyleBackColor = True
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
        'OfertasFileEditor
        '
        Me.OfertasFileEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroOfertas", True))
        Me.OfertasFileEditor.Location = New System.Drawing.Point(18, 36)
        Me.OfertasFileEditor.Name = "FicheroOfertasTellaNoEditorTexto"
        Me.OfertasFileEditor.Size = New System.Drawing.Size(288, 22)
        Me.OfertasFileEditor.TabIndex = 72
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.btn4)
        Me.GroupBox4.Controls.Add(Me.FicheroAlbaCLabel)
        Me.GroupBox4.Controls.Add(Me.FicheroAlbaCCMtoEditorTexto)
        Me.GroupBox4.Controls.Add(Me.AlbaCAlmacenEditor)
        Me.GroupBox4.Controls.Add(Me.AlbaCAlmacenLabel)
        Me.GroupBox4.Controls.Add(Me.AlbaCProveedorEditor)
        Me.GroupBox4.Controls.Add(Me.AlbaCProveedorLabel)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(433, 68)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(351, 127)
        Me.GroupBox4.TabIndex = 65
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Albaranes de Compra"
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(312, 35)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(25, 22)
        Me.btn4.TabIndex = 4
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
        Me.FicheroAlbaCCMtoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroAlbaC", True))
        Me.FicheroAlbaCCMtoEditorTexto.Location = New System.Drawing.Point(18, 35)
        Me.FicheroAlbaCCMtoEditorTexto.Name = "FicheroAlbaCCMtoEditorTexto"
        Me.FicheroAlbaCCMtoEditorTexto.Size = New System.Drawing.Size(288, 22)
        Me.FicheroAlbaCCMtoEditorTexto.TabIndex = 66
        '
        'AlbaCAlmacenEditor
        '
        Me.AlbaCAlmacenEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "AlbaCAlmacen", True))
        Me.AlbaCAlmacenEditor.Location = New System.Drawing.Point(248, 94)
        Me.AlbaCAlmacenEditor.Name = "AlbaCAlmacenTellaNoEditorNumerico"
        Me.AlbaCAlmacenEditor.Size = New System.Drawing.Size(89, 22)
        Me.AlbaCAlmacenEditor.TabIndex = 70
        Me.AlbaCAlmacenEditor.Value = Nothing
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
        'AlbaCProveedorEditor
        '
        Me.AlbaCProveedorEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "AlbaCProveedor", True))
        Me.AlbaCProveedorEditor.Location = New System.Drawing.Point(219, 68)
        Me.AlbaCProveedorEditor.Name = "AlbaCProveedorTellaNoEditorNumerico"
        Me.AlbaCProveedorEditor.Size = New System.Drawing.Size(118, 22)
        Me.AlbaCProveedorEditor.TabIndex = 68
        Me.AlbaCProveedorEditor.Value = Nothing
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
        Me.GroupBox3.Controls.Add(Me.AlternativosBrowseButton)
        Me.GroupBox3.Controls.Add(Me.FicheroAlternativosLabel)
        Me.GroupBox3.Controls.Add(Me.AlternativosFileEditor)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(15, 368)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(351, 81)
        Me.GroupBox3.TabIndex = 53
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Códigos Alternativos"
        '
        'AlternativosBrowseButton
        '
        Me.AlternativosBrowseButton.Location = New System.Drawing.Point(312, 47)
        Me.AlternativosBrowseButton.Name = "btn3"
        Me.AlternativosBrowseButton.Size = New System.Drawing.Size(25, 22)
        Me.AlternativosBrowseButton.TabIndex = 4
        Me.AlternativosBrowseButton.Text = "..."
        Me.AlternativosBrowseButton.UseVisualStyleBackColor = True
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
        'AlternativosFileEditor
        '
        Me.AlternativosFileEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroAlternativos", True))
        Me.AlternativosFileEditor.Location = New System.Drawing.Point(18, 46)
        Me.AlternativosFileEditor.Name = "FicheroAlternativosTellaNoEditorTexto"
        Me.AlternativosFileEditor.Size = New System.Drawing.Size(288, 22)
        Me.AlternativosFileEditor.TabIndex = 64
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.FicheroArticulosLabel)
        Me.GroupBox2.Controls.Add(Me.SobreArticulosCheck)
        Me.GroupBox2.Controls.Add(Me.SobreArticulosLabel)
        Me.GroupBox2.Controls.Add(Me.ArticulosDepartamentoEditor)
        Me.GroupBox2.Controls.Add(Me.ArtDepartamentoLabel)
        Me.GroupBox2.Controls.Add(Me.ArticulosSubfamiliaEditor)
        Me.GroupBox2.Controls.Add(Me.ArtSubfamiliaLabel)
        Me.GroupBox2.Controls.Add(Me.ArticulosFamiliaEditor)
        Me.GroupBox2.Controls.Add(Me.ArtFamiliaLabel)
        Me.GroupBox2.Controls.Add(Me.ArticulosFileEditor)
        Me.GroupBox2.Controls.Add(Me.ArticulosBrowseButton)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(15, 163)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(351, 198)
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
        'SobreArticulosCheck
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SobreArticulosCheck.Appearance = Appearance1
        Me.SobreArticulosCheck.BackColor = System.Drawing.Color.Transparent
        Me.SobreArticulosCheck.BitAsociado = 0
        Me.SobreArticulosCheck.BloquearEdicion = False
        Me.SobreArticulosCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "SobreArticulos", True))
        Me.SobreArticulosCheck.Location = New System.Drawing.Point(9, 169)
        Me.SobreArticulosCheck.Name = "SobreArticulosTellaNoEditorCheck"
        Me.SobreArticulosCheck.Size = New System.Drawing.Size(19, 20)
        Me.SobreArticulosCheck.TabIndex = 62
        '
        'SobreArticulosLabel
        '
        Me.SobreArticulosLabel.AutoSize = True
        Me.SobreArticulosLabel.BackColor = System.Drawing.Color.Transparent
        Me.SobreArticulosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SobreArticulosLabel.Location = New System.Drawing.Point(34, 169)
        Me.SobreArticulosLabel.Name = "SobreArticulosLabel"
        Me.SobreArticulosLabel.Size = New System.Drawing.Size(307, 15)
        Me.SobreArticulosLabel.TabIndex = 61
        Me.SobreArticulosLabel.Text = "Sobreescribir y Actualizar los Artículos ya Existentes"
        '
        'ArticulosDepartamentoEditor
        '
        Me.ArticulosDepartamentoEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "ArtDepartamento", True))
        Me.ArticulosDepartamentoEditor.Location = New System.Drawing.Point(262, 132)
        Me.ArticulosDepartamentoEditor.Name = "ArtDepartamentoTellaNoEditorNumerico"
        Me.ArticulosDepartamentoEditor.Size = New System.Drawing.Size(73, 22)
        Me.ArticulosDepartamentoEditor.TabIndex = 60
        Me.ArticulosDepartamentoEditor.Value = Nothing
        '
        'ArtDepartamentoLabel
        '
        Me.ArtDepartamentoLabel.AutoSize = True
        Me.ArtDepartamentoLabel.BackColor = System.Drawing.Color.Transparent
        Me.ArtDepartamentoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtDepartamentoLabel.Location = New System.Drawing.Point(6, 139)
        Me.ArtDepartamentoLabel.Name = "ArtDepartamentoLabel"
        Me.ArtDepartamentoLabel.Size = New System.Drawing.Size(199, 15)
        Me.ArtDepartamentoLabel.TabIndex = 59
        Me.ArtDepartamentoLabel.Text = "Código Departamento por Defecto"
        '
        'ArticulosSubfamiliaEditor
        '
        Me.ArticulosSubfamiliaEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "ArtSubfamilia", True))
        Me.ArticulosSubfamiliaEditor.Location = New System.Drawing.Point(262, 101)
        Me.ArticulosSubfamiliaEditor.Name = "ArtSubfamiliaTellaNoEditorNumerico"
        Me.ArticulosSubfamiliaEditor.Size = New System.Drawing.Size(73, 22)
        Me.ArticulosSubfamiliaEditor.TabIndex = 58
        Me.ArticulosSubfamiliaEditor.Value = Nothing
        '
        'ArtSubfamiliaLabel
        '
        Me.ArtSubfamiliaLabel.AutoSize = True
        Me.ArtSubfamiliaLabel.BackColor = System.Drawing.Color.Transparent
        Me.ArtSubfamiliaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtSubfamiliaLabel.Location = New System.Drawing.Point(6, 105)
        Me.ArtSubfamiliaLabel.Name = "ArtSubfamiliaLabel"
        Me.ArtSubfamiliaLabel.Size = New System.Drawing.Size(178, 15)
        Me.ArtSubfamiliaLabel.TabIndex = 57
        Me.ArtSubfamiliaLabel.Text = "Código Subfamilia por Defecto"
        '
        'ArticulosFamiliaEditor
        '
        Me.ArticulosFamiliaEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "ArtFamilia", True))
        Me.ArticulosFamiliaEditor.Location = New System.Drawing.Point(262, 71)
        Me.ArticulosFamiliaEditor.Name = "ArtFamiliaTellaNoEditorNumerico"
        Me.ArticulosFamiliaEditor.Size = New System.Drawing.Size(73, 22)
        Me.ArticulosFamiliaEditor.TabIndex = 56
        Me.ArticulosFamiliaEditor.Value = Nothing
        '
        'ArtFamiliaLabel
        '
        Me.ArtFamiliaLabel.AutoSize = True
        Me.ArtFamiliaLabel.BackColor = System.Drawing.Color.Transparent
        Me.ArtFamiliaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtFamiliaLabel.Location = New System.Drawing.Point(6, 75)
        Me.ArtFamiliaLabel.Name = "ArtFamiliaLabel"
        Me.ArtFamiliaLabel.Size = New System.Drawing.Size(158, 15)
        Me.ArtFamiliaLabel.TabIndex = 55
        Me.ArtFamiliaLabel.Text = "Código Familia por Defecto"
        '
        'ArticulosFileEditor
        '
        Me.ArticulosFileEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroArticulos", True))
        Me.ArticulosFileEditor.Location = New System.Drawing.Point(9, 42)
        Me.ArticulosFileEditor.Name = "FicheroArticulosTellaNoEditorTexto"
        Me.ArticulosFileEditor.Size = New System.Drawing.Size(288, 22)
        Me.ArticulosFileEditor.TabIndex = 54
        '
        'ArticulosBrowseButton
        '
        Me.ArticulosBrowseButton.Location = New System.Drawing.Point(310, 42)
        Me.ArticulosBrowseButton.Name = "btn2"
        Me.ArticulosBrowseButton.Size = New System.Drawing.Size(25, 22)
        Me.ArticulosBrowseButton.TabIndex = 14
        Me.ArticulosBrowseButton.Text = "..."
        Me.ArticulosBrowseButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.RapportTellaNoEditorCheck)
        Me.GroupBox1.Controls.Add(Me.RapportFileEditor)
        Me.GroupBox1.Controls.Add(Me.FicheroRapportLabel)
        Me.GroupBox1.Controls.Add(Me.RapportLabel)
        Me.GroupBox1.Controls.Add(Me.btn1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(15, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(351, 90)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Rapport"
        '
        'RapportTellaNoEditorCheck
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.RapportTellaNoEditorCheck.Appearance = Appearance2
        Me.RapportTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.RapportTellaNoEditorCheck.BitAsociado = 0
        Me.RapportTellaNoEditorCheck.BloquearEdicion = False
        Me.RapportTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ImportBindingSource, "Rapport", True))
        Me.RapportTellaNoEditorCheck.Location = New System.Drawing.Point(16, 20)
        Me.RapportTellaNoEditorCheck.Name = "RapportTellaNoEditorCheck"
        Me.RapportTellaNoEditorCheck.Size = New System.Drawing.Size(23, 20)
        Me.RapportTellaNoEditorCheck.TabIndex = 50
        '
        'RapportFileEditor
        '
        Me.RapportFileEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ImportBindingSource, "FicheroRapport", True))
        Me.RapportFileEditor.Location = New System.Drawing.Point(16, 61)
        Me.RapportFileEditor.Name = "FicheroRapportTellaNoEditorTexto"
        Me.RapportFileEditor.Size = New System.Drawing.Size(281, 22)
        Me.RapportFileEditor.TabIndex = 52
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
        Me.btn1.Location = New System.Drawing.Point(310, 61)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(25, 22)
        Me.btn1.TabIndex = 4
        Me.btn1.Text = "..."
        Me.btn1.UseVisualStyleBackColor = True
        '
        'MainTabControl
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance3
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance5
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 39)
        Me.MainTabControl.Name = "UltraTabControl2"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.MainTabControl.Size = New System.Drawing.Size(803, 482)
        Me.MainTabControl.TabIndex = 34
        Appearance6.BackColor = System.Drawing.Color.White
        UltraTab1.ActiveAppearance = Appearance6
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
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(799, 456)
        '
        'ImportTeldalinConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(826, 523)
        Me.Name = "FormConfigImportTeldalin"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        Me.FamiliasGroupBox.ResumeLayout(False)
        Me.FamiliasGroupBox.PerformLayout()
        CType(Me.ImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImportaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.IvaE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.FicheroUdSupTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.OfertasFileEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.FicheroAlbaCCMtoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbaCAlmacenEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbaCProveedorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.AlternativosFileEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ArticulosDepartamentoEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosSubfamiliaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosFamiliaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosFileEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.RapportFileEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
