<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BavelConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Comentario3Label = New System.Windows.Forms.Label
        Me.Comment3Editor = New CapaUtil.TellaNoEditorTexto
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigBAVEL = New CapaDatos.DsConfigBAVEL
        Me.Comentario2Label = New System.Windows.Forms.Label
        Me.Comment2Editor = New CapaUtil.TellaNoEditorTexto
        Me.Comentario1Label = New System.Windows.Forms.Label
        Me.Comment1Editor = New CapaUtil.TellaNoEditorTexto
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Emisor_IDLabel = New System.Windows.Forms.Label
        Me.TipoServicioComboBox = New System.Windows.Forms.ComboBox
        Me.ServiceTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmisorCifEditor = New CapaUtil.TellaNoEditorTexto
        Me.Label1 = New System.Windows.Forms.Label
        Me.EmisorPaisEditor = New CapaUtil.TellaNoEditorTexto
        Me.EmisorCifLabel = New System.Windows.Forms.Label
        Me.EmisorDireccionLabel = New System.Windows.Forms.Label
        Me.Emisor_PaisLabel = New System.Windows.Forms.Label
        Me.Emisor_Nombre_FiscalTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto
        Me.Emisor_DireccionTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto
        Me.EmisorCpEditor = New CapaUtil.TellaNoEditorTexto
        Me.EmisorNombreFiscalLabel = New System.Windows.Forms.Label
        Me.EmisorPoblacionLabel = New System.Windows.Forms.Label
        Me.Emisor_CPLabel = New System.Windows.Forms.Label
        Me.Emisor_Nombre_ComercialTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto
        Me.Emisor_PoblacionTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto
        Me.EmisorProvinciaEditor = New CapaUtil.TellaNoEditorTexto
        Me.Emisor_Nombre_ComercialLabel = New System.Windows.Forms.Label
        Me.EmisorIdEditor = New CapaUtil.TellaNoEditorTexto
        Me.Emisor_ProvinciaLabel = New System.Windows.Forms.Label
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Login_PasswordLabel = New System.Windows.Forms.Label
        Me.LoginUsuarioEditor = New CapaUtil.TellaNoEditorTexto
        Me.Login_UsuarioLabel = New System.Windows.Forms.Label
        Me.LoginPasswordEditor = New CapaUtil.TellaNoEditorTexto
        Me.DeliveryModeOption = New CapaUtil.TellaNoEditorOption
        Me.ButtonBuscarDirectorio = New CapaUtil.TellaNoBotonClick
        Me.DirectorioDestinoLabel = New System.Windows.Forms.Label
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Comment3Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigBAVEL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comment2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comment1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ServiceTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmisorCifEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmisorPaisEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emisor_Nombre_FiscalTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emisor_DireccionTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmisorCpEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emisor_Nombre_ComercialTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emisor_PoblacionTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmisorProvinciaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmisorIdEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.LoginUsuarioEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoginPasswordEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryModeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(703, 680)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(683, 598)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Comentario3Label)
        Me.GroupBox2.Controls.Add(Me.Comment3Editor)
        Me.GroupBox2.Controls.Add(Me.Comentario2Label)
        Me.GroupBox2.Controls.Add(Me.Comment2Editor)
        Me.GroupBox2.Controls.Add(Me.Comentario1Label)
        Me.GroupBox2.Controls.Add(Me.Comment1Editor)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 303)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(665, 109)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos de Impresión"
        '
        'Comentario3Label
        '
        Me.Comentario3Label.AutoSize = True
        Me.Comentario3Label.Location = New System.Drawing.Point(93, 78)
        Me.Comentario3Label.Name = "Comentario3Label"
        Me.Comentario3Label.Size = New System.Drawing.Size(83, 15)
        Me.Comentario3Label.TabIndex = 4
        Me.Comentario3Label.Text = "Comentario 3"
        '
        'Comment3Editor
        '
        Me.Comment3Editor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Comentario3", True))
        Me.Comment3Editor.Location = New System.Drawing.Point(251, 75)
        Me.Comment3Editor.MaxLength = 40
        Me.Comment3Editor.Name = "Comentario3TellaNoEditorTexto"
        Me.Comment3Editor.Size = New System.Drawing.Size(320, 22)
        Me.Comment3Editor.TabIndex = 5
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_Bavel"
        Me.ConfigBindingSource.DataSource = Me.DsConfigBAVEL
        '
        'DsConfigBAVEL
        '
        Me.DsConfigBAVEL.DataSetName = "DsConfigBAVEL"
        Me.DsConfigBAVEL.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Comentario2Label
        '
        Me.Comentario2Label.AutoSize = True
        Me.Comentario2Label.Location = New System.Drawing.Point(93, 50)
        Me.Comentario2Label.Name = "Comentario2Label"
        Me.Comentario2Label.Size = New System.Drawing.Size(83, 15)
        Me.Comentario2Label.TabIndex = 2
        Me.Comentario2Label.Text = "Comentario 2"
        '
        'Comment2Editor
        '
        Me.Comment2Editor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Comentario2", True))
        Me.Comment2Editor.Location = New System.Drawing.Point(251, 47)
        Me.Comment2Editor.MaxLength = 40
        Me.Comment2Editor.Name = "Comentario2TellaNoEditorTexto"
        Me.Comment2Editor.Size = New System.Drawing.Size(320, 22)
        Me.Comment2Editor.TabIndex = 3
        '
        'Comentario1Label
        '
        Me.Comentario1Label.AutoSize = True
        Me.Comentario1Label.Location = New System.Drawing.Point(93, 22)
        Me.Comentario1Label.Name = "Comentario1Label"
        Me.Comentario1Label.Size = New System.Drawing.Size(83, 15)
        Me.Comentario1Label.TabIndex = 0
        Me.Comentario1Label.Text = "Comentario 1"
        '
        'Comment1Editor
        '
        Me.Comment1Editor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Comentario1", True))
        Me.Comment1Editor.Location = New System.Drawing.Point(251, 19)
        Me.Comment1Editor.MaxLength = 40
        Me.Comment1Editor.Name = "Comentario1TellaNoEditorTexto"
        Me.Comment1Editor.Size = New System.Drawing.Size(320, 22)
        Me.Comment1Editor.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Emisor_IDLabel)
        Me.GroupBox1.Controls.Add(Me.TipoServicioComboBox)
        Me.GroupBox1.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.GroupBox1.Controls.Add(Me.EmisorCifEditor)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.EmisorPaisEditor)
        Me.GroupBox1.Controls.Add(Me.EmisorCifLabel)
        Me.GroupBox1.Controls.Add(Me.EmisorDireccionLabel)
        Me.GroupBox1.Controls.Add(Me.Emisor_PaisLabel)
        Me.GroupBox1.Controls.Add(Me.Emisor_Nombre_FiscalTellaNoEditorTexto)
        Me.GroupBox1.Controls.Add(Me.Emisor_DireccionTellaNoEditorTexto)
        Me.GroupBox1.Controls.Add(Me.EmisorCpEditor)
        Me.GroupBox1.Controls.Add(Me.EmisorNombreFiscalLabel)
        Me.GroupBox1.Controls.Add(Me.EmisorPoblacionLabel)
        Me.GroupBox1.Controls.Add(Me.Emisor_CPLabel)
        Me.GroupBox1.Controls.Add(Me.Emisor_Nombre_ComercialTellaNoEditorTexto)
        Me.GroupBox1.Controls.Add(Me.Emisor_PoblacionTellaNoEditorTexto)
        Me.GroupBox1.Controls.Add(Me.EmisorProvinciaEditor)
        Me.GroupBox1.Controls.Add(Me.Emisor_Nombre_ComercialLabel)
        Me.GroupBox1.Controls.Add(Me.EmisorIdEditor)
        Me.GroupBox1.Controls.Add(Me.Emisor_ProvinciaLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(665, 293)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Emisor"
        '
        'Emisor_IDLabel
        '
        Me.Emisor_IDLabel.AutoSize = True
        Me.Emisor_IDLabel.BackColor = System.Drawing.Color.White
        Me.Emisor_IDLabel.Location = New System.Drawing.Point(93, 56)
        Me.Emisor_IDLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Emisor_IDLabel.Name = "Emisor_IDLabel"
        Me.Emisor_IDLabel.Size = New System.Drawing.Size(78, 15)
        Me.Emisor_IDLabel.TabIndex = 34
        Me.Emisor_IDLabel.Text = "Identificador"
        '
        'TipoServicioComboBox
        '
        Me.TipoServicioComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ConfigBindingSource, "Tipo_Servicio", True))
        Me.TipoServicioComboBox.DataSource = Me.ServiceTypeBindingSource
        Me.TipoServicioComboBox.DisplayMember = "Descripcion"
        Me.TipoServicioComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TipoServicioComboBox.Location = New System.Drawing.Point(251, 20)
        Me.TipoServicioComboBox.Name = "TipoServicioComboBox"
        Me.TipoServicioComboBox.Size = New System.Drawing.Size(320, 23)
        Me.TipoServicioComboBox.TabIndex = 56
        Me.TipoServicioComboBox.ValueMember = "Codigo"
        '
        'ServiceTypeBindingSource
        '
        Me.ServiceTypeBindingSource.DataMember = "TipoServicio"
        Me.ServiceTypeBindingSource.DataSource = Me.DsConfigBAVEL
        '
        'EmisorCifEditor
        '
        Me.EmisorCifEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Emisor_CIF", True))
        Me.EmisorCifEditor.Location = New System.Drawing.Point(455, 53)
        Me.EmisorCifEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.EmisorCifEditor.MaxLength = 40
        Me.EmisorCifEditor.Name = "Emisor_CIFCMtoEditorTexto"
        Me.EmisorCifEditor.Size = New System.Drawing.Size(116, 22)
        Me.EmisorCifEditor.TabIndex = 41
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(93, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 15)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Tipo de Servicio"
        '
        'EmisorPaisEditor
        '
        Me.EmisorPaisEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Emisor_Pais", True))
        Me.EmisorPaisEditor.Location = New System.Drawing.Point(251, 263)
        Me.EmisorPaisEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.EmisorPaisEditor.MaxLength = 3
        Me.EmisorPaisEditor.Name = "Emisor_PaisTellaNoEditorTexto"
        Me.EmisorPaisEditor.Size = New System.Drawing.Size(46, 22)
        Me.EmisorPaisEditor.TabIndex = 51
        '
        'EmisorCifLabel
        '
        Me.EmisorCifLabel.AutoSize = True
        Me.EmisorCifLabel.BackColor = System.Drawing.Color.White
        Me.EmisorCifLabel.Location = New System.Drawing.Point(375, 56)
        Me.EmisorCifLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EmisorCifLabel.Name = "Emisor_CIFLabel"
        Me.EmisorCifLabel.Size = New System.Drawing.Size(33, 15)
        Me.EmisorCifLabel.TabIndex = 40
        Me.EmisorCifLabel.Text = " C.I.F"
        '
        'EmisorDireccionLabel
        '
        Me.EmisorDireccionLabel.AutoSize = True
        Me.EmisorDireccionLabel.BackColor = System.Drawing.Color.White
        Me.EmisorDireccionLabel.Location = New System.Drawing.Point(93, 146)
        Me.EmisorDireccionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EmisorDireccionLabel.Name = "Emisor_DireccionLabel"
        Me.EmisorDireccionLabel.Size = New System.Drawing.Size(61, 15)
        Me.EmisorDireccionLabel.TabIndex = 42
        Me.EmisorDireccionLabel.Text = "Dirección"
        '
        'Emisor_PaisLabel
        '
        Me.Emisor_PaisLabel.AutoSize = True
        Me.Emisor_PaisLabel.BackColor = System.Drawing.Color.White
        Me.Emisor_PaisLabel.Location = New System.Drawing.Point(93, 266)
        Me.Emisor_PaisLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Emisor_PaisLabel.Name = "Emisor_PaisLabel"
        Me.Emisor_PaisLabel.Size = New System.Drawing.Size(32, 15)
        Me.Emisor_PaisLabel.TabIndex = 50
        Me.Emisor_PaisLabel.Text = "País"
        '
        'Emisor_Nombre_FiscalTellaNoEditorTexto
        '
        Me.Emisor_Nombre_FiscalTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Emisor_Nombre_Fiscal", True))
        Me.Emisor_Nombre_FiscalTellaNoEditorTexto.Location = New System.Drawing.Point(251, 113)
        Me.Emisor_Nombre_FiscalTellaNoEditorTexto.Margin = New System.Windows.Forms.Padding(4)
        Me.Emisor_Nombre_FiscalTellaNoEditorTexto.MaxLength = 256
        Me.Emisor_Nombre_FiscalTellaNoEditorTexto.Name = "Emisor_Nombre_FiscalTellaNoEditorTexto"
        Me.Emisor_Nombre_FiscalTellaNoEditorTexto.Size = New System.Drawing.Size(320, 22)
        Me.Emisor_Nombre_FiscalTellaNoEditorTexto.TabIndex = 39
        '
        'Emisor_DireccionTellaNoEditorTexto
        '
        Me.Emisor_DireccionTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Emisor_Direccion", True))
        Me.Emisor_DireccionTellaNoEditorTexto.Location = New System.Drawing.Point(251, 143)
        Me.Emisor_DireccionTellaNoEditorTexto.Margin = New System.Windows.Forms.Padding(4)
        Me.Emisor_DireccionTellaNoEditorTexto.MaxLength = 255
        Me.Emisor_DireccionTellaNoEditorTexto.Name = "Emisor_DireccionTellaNoEditorTexto"
        Me.Emisor_DireccionTellaNoEditorTexto.Size = New System.Drawing.Size(320, 22)
        Me.Emisor_DireccionTellaNoEditorTexto.TabIndex = 43
        '
        'EmisorCpEditor
        '
        Me.EmisorCpEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Emisor_CP", True))
        Me.EmisorCpEditor.Location = New System.Drawing.Point(251, 203)
        Me.EmisorCpEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.EmisorCpEditor.MaxLength = 45
        Me.EmisorCpEditor.Name = "Emisor_CPCMtoEditorTexto"
        Me.EmisorCpEditor.Size = New System.Drawing.Size(116, 22)
        Me.EmisorCpEditor.TabIndex = 49
        '
        'EmisorNombreFiscalLabel
        '
        Me.EmisorNombreFiscalLabel.AutoSize = True
        Me.EmisorNombreFiscalLabel.BackColor = System.Drawing.Color.White
        Me.EmisorNombreFiscalLabel.Location = New System.Drawing.Point(93, 116)
        Me.EmisorNombreFiscalLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EmisorNombreFiscalLabel.Name = "Emisor_Nombre_FiscalLabel"
        Me.EmisorNombreFiscalLabel.Size = New System.Drawing.Size(88, 15)
        Me.EmisorNombreFiscalLabel.TabIndex = 38
        Me.EmisorNombreFiscalLabel.Text = "Nombre Fiscal"
        '
        'EmisorPoblacionLabel
        '
        Me.EmisorPoblacionLabel.AutoSize = True
        Me.EmisorPoblacionLabel.BackColor = System.Drawing.Color.White
        Me.EmisorPoblacionLabel.Location = New System.Drawing.Point(93, 176)
        Me.EmisorPoblacionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EmisorPoblacionLabel.Name = "Emisor_PoblacionLabel"
        Me.EmisorPoblacionLabel.Size = New System.Drawing.Size(63, 15)
        Me.EmisorPoblacionLabel.TabIndex = 44
        Me.EmisorPoblacionLabel.Text = "Población"
        '
        'Emisor_CPLabel
        '
        Me.Emisor_CPLabel.AutoSize = True
        Me.Emisor_CPLabel.BackColor = System.Drawing.Color.White
        Me.Emisor_CPLabel.Location = New System.Drawing.Point(93, 206)
        Me.Emisor_CPLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Emisor_CPLabel.Name = "Emisor_CPLabel"
        Me.Emisor_CPLabel.Size = New System.Drawing.Size(85, 15)
        Me.Emisor_CPLabel.TabIndex = 48
        Me.Emisor_CPLabel.Text = "Código Postal"
        '
        'Emisor_Nombre_ComercialTellaNoEditorTexto
        '
        Me.Emisor_Nombre_ComercialTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Emisor_Nombre_Comercial", True))
        Me.Emisor_Nombre_ComercialTellaNoEditorTexto.Location = New System.Drawing.Point(251, 83)
        Me.Emisor_Nombre_ComercialTellaNoEditorTexto.Margin = New System.Windows.Forms.Padding(4)
        Me.Emisor_Nombre_ComercialTellaNoEditorTexto.MaxLength = 45
        Me.Emisor_Nombre_ComercialTellaNoEditorTexto.Name = "Emisor_Nombre_ComercialTellaNoEditorTexto"
        Me.Emisor_Nombre_ComercialTellaNoEditorTexto.Size = New System.Drawing.Size(320, 22)
        Me.Emisor_Nombre_ComercialTellaNoEditorTexto.TabIndex = 37
        '
        'Emisor_PoblacionTellaNoEditorTexto
        '
        Me.Emisor_PoblacionTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Emisor_Poblacion", True))
        Me.Emisor_PoblacionTellaNoEditorTexto.Location = New System.Drawing.Point(251, 173)
        Me.Emisor_PoblacionTellaNoEditorTexto.Margin = New System.Windows.Forms.Padding(4)
        Me.Emisor_PoblacionTellaNoEditorTexto.MaxLength = 255
        Me.Emisor_PoblacionTellaNoEditorTexto.Name = "Emisor_PoblacionTellaNoEditorTexto"
        Me.Emisor_PoblacionTellaNoEditorTexto.Size = New System.Drawing.Size(320, 22)
        Me.Emisor_PoblacionTellaNoEditorTexto.TabIndex = 45
        '
        'EmisorProvinciaEditor
        '
        Me.EmisorProvinciaEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Emisor_Provincia", True))
        Me.EmisorProvinciaEditor.Location = New System.Drawing.Point(251, 233)
        Me.EmisorProvinciaEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.EmisorProvinciaEditor.MaxLength = 45
        Me.EmisorProvinciaEditor.Name = "Emisor_ProvinciaTellaNoEditorTexto"
        Me.EmisorProvinciaEditor.Size = New System.Drawing.Size(320, 22)
        Me.EmisorProvinciaEditor.TabIndex = 47
        '
        'Emisor_Nombre_ComercialLabel
        '
        Me.Emisor_Nombre_ComercialLabel.AutoSize = True
        Me.Emisor_Nombre_ComercialLabel.BackColor = System.Drawing.Color.White
        Me.Emisor_Nombre_ComercialLabel.Location = New System.Drawing.Point(93, 86)
        Me.Emisor_Nombre_ComercialLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Emisor_Nombre_ComercialLabel.Name = "Emisor_Nombre_ComercialLabel"
        Me.Emisor_Nombre_ComercialLabel.Size = New System.Drawing.Size(113, 15)
        Me.Emisor_Nombre_ComercialLabel.TabIndex = 36
        Me.Emisor_Nombre_ComercialLabel.Text = "Nombre Comercial"
        '
        'EmisorIdEditor
        '
        Me.EmisorIdEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Emisor_ID", True))
        Me.EmisorIdEditor.Location = New System.Drawing.Point(251, 53)
        Me.EmisorIdEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.EmisorIdEditor.MaxLength = 40
        Me.EmisorIdEditor.Name = "Emisor_IDCMtoEditorTexto"
        Me.EmisorIdEditor.Size = New System.Drawing.Size(116, 22)
        Me.EmisorIdEditor.TabIndex = 35
        '
        'Emisor_ProvinciaLabel
        '
        Me.Emisor_ProvinciaLabel.AutoSize = True
        Me.Emisor_ProvinciaLabel.BackColor = System.Drawing.Color.White
        Me.Emisor_ProvinciaLabel.Location = New System.Drawing.Point(93, 236)
        Me.Emisor_ProvinciaLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Emisor_ProvinciaLabel.Name = "Emisor_ProvinciaLabel"
        Me.Emisor_ProvinciaLabel.Size = New System.Drawing.Size(60, 15)
        Me.Emisor_ProvinciaLabel.TabIndex = 46
        Me.Emisor_ProvinciaLabel.Text = "Provincia"
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(7, 16)
        Me.CodigoTellaNoEditorNumerico.Margin = New System.Windows.Forms.Padding(4)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(22, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 31
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        Me.CodigoTellaNoEditorNumerico.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.DeliveryModeOption)
        Me.GroupBox3.Controls.Add(Me.ButtonBuscarDirectorio)
        Me.GroupBox3.Controls.Add(Me.DirectorioDestinoLabel)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 418)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(665, 173)
        Me.GroupBox3.TabIndex = 58
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Envío de tickets generados"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Login_PasswordLabel)
        Me.GroupBox4.Controls.Add(Me.LoginUsuarioEditor)
        Me.GroupBox4.Controls.Add(Me.Login_UsuarioLabel)
        Me.GroupBox4.Controls.Add(Me.LoginPasswordEditor)
        Me.GroupBox4.Location = New System.Drawing.Point(184, 63)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(435, 100)
        Me.GroupBox4.TabIndex = 59
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Acceso a Servicio Web"
        '
        'Login_PasswordLabel
        '
        Me.Login_PasswordLabel.AutoSize = True
        Me.Login_PasswordLabel.Location = New System.Drawing.Point(36, 70)
        Me.Login_PasswordLabel.Name = "Login_PasswordLabel"
        Me.Login_PasswordLabel.Size = New System.Drawing.Size(65, 15)
        Me.Login_PasswordLabel.TabIndex = 56
        Me.Login_PasswordLabel.Text = "Password"
        '
        'LoginUsuarioEditor
        '
        Me.LoginUsuarioEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Login_Usuario", True))
        Me.LoginUsuarioEditor.Location = New System.Drawing.Point(124, 29)
        Me.LoginUsuarioEditor.MaxLength = 80
        Me.LoginUsuarioEditor.Name = "Login_UsuarioTellaNoEditorTexto"
        Me.LoginUsuarioEditor.Size = New System.Drawing.Size(274, 22)
        Me.LoginUsuarioEditor.TabIndex = 56
        '
        'Login_UsuarioLabel
        '
        Me.Login_UsuarioLabel.AutoSize = True
        Me.Login_UsuarioLabel.Location = New System.Drawing.Point(36, 29)
        Me.Login_UsuarioLabel.Name = "Login_UsuarioLabel"
        Me.Login_UsuarioLabel.Size = New System.Drawing.Size(51, 15)
        Me.Login_UsuarioLabel.TabIndex = 55
        Me.Login_UsuarioLabel.Text = "Usuario"
        '
        'LoginPasswordEditor
        '
        Me.LoginPasswordEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Login_Password", True))
        Me.LoginPasswordEditor.Location = New System.Drawing.Point(124, 67)
        Me.LoginPasswordEditor.MaxLength = 80
        Me.LoginPasswordEditor.Name = "Login_PasswordTellaNoEditorTexto"
        Me.LoginPasswordEditor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.LoginPasswordEditor.Size = New System.Drawing.Size(274, 22)
        Me.LoginPasswordEditor.TabIndex = 57
        '
        'DeliveryModeOption
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DeliveryModeOption.Appearance = Appearance10
        Me.DeliveryModeOption.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryModeOption.BloquearEdicion = False
        Me.DeliveryModeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.DeliveryModeOption.CheckedIndex = 0
        Me.DeliveryModeOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Tipo_Envio", True))
        Me.DeliveryModeOption.ItemAppearance = Appearance2
        ValueListItem3.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem3.DisplayText = "Directorio"
        ValueListItem4.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem4.DisplayText = "Servicio Web"
        Me.DeliveryModeOption.Items.Add(ValueListItem3)
        Me.DeliveryModeOption.Items.Add(ValueListItem4)
        Me.DeliveryModeOption.ItemSpacingVertical = 15
        Me.DeliveryModeOption.Location = New System.Drawing.Point(24, 20)
        Me.DeliveryModeOption.Name = "TellaNoEditorOption1"
        Me.DeliveryModeOption.Size = New System.Drawing.Size(132, 65)
        Me.DeliveryModeOption.TabIndex = 58
        Me.DeliveryModeOption.Text = "Directorio"
        '
        'ButtonBuscarDirectorio
        '
        Me.ButtonBuscarDirectorio.CausesValidation = False
        Me.ButtonBuscarDirectorio.Location = New System.Drawing.Point(610, 24)
        Me.ButtonBuscarDirectorio.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonBuscarDirectorio.Name = "ButtonBuscarDirectorio"
        Me.ButtonBuscarDirectorio.Size = New System.Drawing.Size(48, 22)
        Me.ButtonBuscarDirectorio.TabIndex = 52
        Me.ButtonBuscarDirectorio.TabStop = False
        Me.ButtonBuscarDirectorio.Text = "..."
        Me.ButtonBuscarDirectorio.UseVisualStyleBackColor = True
        '
        'DirectorioDestinoLabel
        '
        Me.DirectorioDestinoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DirectorioDestinoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DirectorioDestinoLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "Directorio_Destino", True))
        Me.DirectorioDestinoLabel.Location = New System.Drawing.Point(184, 24)
        Me.DirectorioDestinoLabel.Name = "Directorio_DestinoLabel2"
        Me.DirectorioDestinoLabel.Size = New System.Drawing.Size(419, 23)
        Me.DirectorioDestinoLabel.TabIndex = 54
        Me.DirectorioDestinoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MainTabControl
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance6
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[On]
        Appearance7.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance7
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance1
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(9, 46)
        Me.MainTabControl.Margin = New System.Windows.Forms.Padding(4)
        Me.MainTabControl.Name = "TellaNoPestanya1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(687, 624)
        Me.MainTabControl.TabIndex = 52
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "General"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(683, 598)
        '
        'FormBavelConfig
        '
        Me.ClientSize = New System.Drawing.Size(703, 680)
        Me.EditarDirectamente = "1"
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormBavelConfig"
        Me.Text = "Configuración DevoluIVA-BAVEL"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Comment3Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigBAVEL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comment2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comment1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ServiceTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmisorCifEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmisorPaisEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emisor_Nombre_FiscalTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emisor_DireccionTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmisorCpEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emisor_Nombre_ComercialTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emisor_PoblacionTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmisorProvinciaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmisorIdEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.LoginUsuarioEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoginPasswordEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryModeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsConfigBAVEL As CapaDatos.DsConfigBAVEL
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EmisorIdEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Emisor_Nombre_ComercialTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Emisor_Nombre_FiscalTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EmisorCifEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Emisor_DireccionTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Emisor_PoblacionTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EmisorProvinciaEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EmisorCpEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EmisorPaisEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ButtonBuscarDirectorio As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents DirectorioDestinoLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TipoServicioComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ServiceTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Comment3Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Comment2Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Comment1Editor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Emisor_IDLabel As System.Windows.Forms.Label
    Friend WithEvents Emisor_Nombre_ComercialLabel As System.Windows.Forms.Label
    Friend WithEvents EmisorNombreFiscalLabel As System.Windows.Forms.Label
    Friend WithEvents EmisorDireccionLabel As System.Windows.Forms.Label
    Friend WithEvents EmisorPoblacionLabel As System.Windows.Forms.Label
    Friend WithEvents Emisor_ProvinciaLabel As System.Windows.Forms.Label
    Friend WithEvents Emisor_CPLabel As System.Windows.Forms.Label
    Friend WithEvents Emisor_PaisLabel As System.Windows.Forms.Label
    Friend WithEvents Comentario3Label As System.Windows.Forms.Label
    Friend WithEvents Comentario2Label As System.Windows.Forms.Label
    Friend WithEvents Comentario1Label As System.Windows.Forms.Label
    Friend WithEvents EmisorCifLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LoginPasswordEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LoginUsuarioEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DeliveryModeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Login_PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents Login_UsuarioLabel As System.Windows.Forms.Label

End Class
