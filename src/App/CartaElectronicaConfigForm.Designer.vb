<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CartaElectronicaConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IP")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Mesa")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ImagePreview = New CapaUtil.zPLU
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigCartaElectronica
        Me.ClearImageButton = New CapaUtil.TellaNoBotonClick
        Me.AssignImageButton = New CapaUtil.TellaNoBotonClick
        Me.ImagePathLabel = New CapaUtil.TellaNoLabelAsociado
        Me.Label3 = New System.Windows.Forms.Label
        Me.Nombre_EstablecimientoLabel = New System.Windows.Forms.Label
        Me.Nombre_EstablecimientoTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto
        Me.PassWord = New CapaUtil.TellaNoEditorTexto
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.PuertoLabel = New System.Windows.Forms.Label
        Me.Puerto = New CapaUtil.TellaNoEditorNumerico
        Me.IpGrid = New CapaUtil.TellaNoGrid
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.ProfileSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.ProfileLabel = New CapaUtil.TellaNoLabelAsociado
        Me.Label50 = New System.Windows.Forms.Label
        Me.Envio_a_TPVLabel = New System.Windows.Forms.Label
        Me.Envio_a_TPV = New CapaUtil.TellaNoEditorOption
        Me.Numero_de_MesaLabel = New System.Windows.Forms.Label
        Me.Numero_de_Mesa = New CapaUtil.TellaNoEditorOption
        Me.Tipo_PrecioLabel = New System.Windows.Forms.Label
        Me.Tipo_Precio = New CapaUtil.TellaNoEditorNumerico
        Me.Num_Perfil = New CapaUtil.TellaNoEditorNumerico
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Texto_Alergenos_Idioma4Label = New System.Windows.Forms.Label
        Me.Texto_Alergenos_Idioma4 = New CapaUtil.TellaNoEditorTexto
        Me.Texto_Alergenos_Idioma3Label = New System.Windows.Forms.Label
        Me.Texto_Alergenos_Idioma3 = New CapaUtil.TellaNoEditorTexto
        Me.Texto_Alergenos_Idioma2Label = New System.Windows.Forms.Label
        Me.Texto_Alergenos_Idioma2 = New CapaUtil.TellaNoEditorTexto
        Me.Texto_Alergenos_Idioma1Label = New System.Windows.Forms.Label
        Me.Texto_Alergenos_Idioma1 = New CapaUtil.TellaNoEditorTexto
        Me.Texto_VerAlergenos_Idioma4Label = New System.Windows.Forms.Label
        Me.Texto_VerAlergenos_Idioma4 = New CapaUtil.TellaNoEditorTexto
        Me.Texto_VerAlergenos_Idioma3Label = New System.Windows.Forms.Label
        Me.Texto_VerAlergenos_Idioma3 = New CapaUtil.TellaNoEditorTexto
        Me.Texto_VerAlergenos_Idioma2Label = New System.Windows.Forms.Label
        Me.Texto_VerAlergenos_Idioma2 = New CapaUtil.TellaNoEditorTexto
        Me.Texto_VerAlergenos_Idioma1Label = New System.Windows.Forms.Label
        Me.Texto_VerAlergenos_Idioma1 = New CapaUtil.TellaNoEditorTexto
        Me.MainTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Descripcion = New CapaUtil.TellaNoLabelAsociado
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico
        Me.TerminalBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.TerminalLabel = New System.Windows.Forms.Label
        Me.ActionToolStrip = New CapaUtil.TellaNoToolStrip
        Me.SendDataButton = New System.Windows.Forms.ToolStripButton
        Me.ReceiveDataButton = New System.Windows.Forms.ToolStripButton
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_EstablecimientoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Puerto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IpGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Envio_a_TPV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero_de_Mesa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Perfil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Texto_Alergenos_Idioma4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_Alergenos_Idioma3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_Alergenos_Idioma2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_Alergenos_Idioma1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_VerAlergenos_Idioma4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_VerAlergenos_Idioma3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_VerAlergenos_Idioma2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_VerAlergenos_Idioma1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ActionToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ActionToolStrip)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(831, 594)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ActionToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(803, 423)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.ImagePreview)
        Me.GroupBox2.Controls.Add(Me.ClearImageButton)
        Me.GroupBox2.Controls.Add(Me.AssignImageButton)
        Me.GroupBox2.Controls.Add(Me.ImagePathLabel)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Nombre_EstablecimientoLabel)
        Me.GroupBox2.Controls.Add(Me.Nombre_EstablecimientoTellaNoEditorTexto)
        Me.GroupBox2.Controls.Add(Me.PassWord)
        Me.GroupBox2.Controls.Add(Me.PasswordLabel)
        Me.GroupBox2.Controls.Add(Me.PuertoLabel)
        Me.GroupBox2.Controls.Add(Me.Puerto)
        Me.GroupBox2.Controls.Add(Me.IpGrid)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ProfileSearchButton)
        Me.GroupBox2.Controls.Add(Me.ProfileLabel)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.Envio_a_TPVLabel)
        Me.GroupBox2.Controls.Add(Me.Envio_a_TPV)
        Me.GroupBox2.Controls.Add(Me.Numero_de_MesaLabel)
        Me.GroupBox2.Controls.Add(Me.Numero_de_Mesa)
        Me.GroupBox2.Controls.Add(Me.Tipo_PrecioLabel)
        Me.GroupBox2.Controls.Add(Me.Tipo_Precio)
        Me.GroupBox2.Controls.Add(Me.Num_Perfil)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(21, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(762, 394)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'ImagePreview
        '
        Me.ImagePreview.AltoImagen = 120
        Me.ImagePreview.AnchoImagen = 120
        Me.ImagePreview.Codigo = ""
        Me.ImagePreview.ColorBorde = System.Drawing.Color.Black
        Me.ImagePreview.ColorDegradado = False
        Me.ImagePreview.ColorFondo = System.Drawing.Color.White
        Me.ImagePreview.ColorFondoOle = 16777215
        Me.ImagePreview.ColorLetra = System.Drawing.Color.White
        Me.ImagePreview.ColorLetraOle = 16777215
        Me.ImagePreview.ColorSubtitulo = System.Drawing.Color.Black
        Me.ImagePreview.DataBindings.Add(New System.Windows.Forms.Binding("Foto", Me.HeaderBindingSource, "Ruta_Grafico", True))
        Me.ImagePreview.Deshabilitado = False
        Me.ImagePreview.Enabled = False
        Me.ImagePreview.IndiceEnContenedor = -1
        Me.ImagePreview.Location = New System.Drawing.Point(492, 75)
        Me.ImagePreview.Name = "ZPLU1"
        Me.ImagePreview.Size = New System.Drawing.Size(120, 120)
        Me.ImagePreview.Subtitulo = False
        Me.ImagePreview.TabIndex = 0
        Me.ImagePreview.TabStop = False
        Me.ImagePreview.TamanyoBorde = 1
        Me.ImagePreview.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.Grafico
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "Config_CartaElectronica_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigCartaElectronica"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClearImageButton
        '
        Me.ClearImageButton.CausesValidation = False
        Me.ClearImageButton.Location = New System.Drawing.Point(618, 163)
        Me.ClearImageButton.Name = "BorrarFoto"
        Me.ClearImageButton.Size = New System.Drawing.Size(125, 32)
        Me.ClearImageButton.TabIndex = 104
        Me.ClearImageButton.TabStop = False
        Me.ClearImageButton.Text = "Desasignar Gráfico"
        Me.ClearImageButton.UseVisualStyleBackColor = True
        '
        'AssignImageButton
        '
        Me.AssignImageButton.CausesValidation = False
        Me.AssignImageButton.Location = New System.Drawing.Point(618, 120)
        Me.AssignImageButton.Name = "AsignarFoto"
        Me.AssignImageButton.Size = New System.Drawing.Size(125, 32)
        Me.AssignImageButton.TabIndex = 103
        Me.AssignImageButton.TabStop = False
        Me.AssignImageButton.Text = "Asignar Gráfico"
        Me.AssignImageButton.UseVisualStyleBackColor = True
        '
        'ImagePathLabel
        '
        Me.ImagePathLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ImagePathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImagePathLabel.Cfg01_ControlEnlace = Nothing
        Me.ImagePathLabel.cfg02_TablaLectura = Nothing
        Me.ImagePathLabel.cfg03_ColumnaLectura = Nothing
        Me.ImagePathLabel.cfg04_ColumnaMostrar = Nothing
        Me.ImagePathLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeaderBindingSource, "Ruta_Grafico", True))
        Me.ImagePathLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImagePathLabel.Location = New System.Drawing.Point(185, 115)
        Me.ImagePathLabel.Name = "Ruta_GraficoTellaNoLabelAsociado"
        Me.ImagePathLabel.Size = New System.Drawing.Size(301, 21)
        Me.ImagePathLabel.TabIndex = 101
        Me.ImagePathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImagePathLabel.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 15)
        Me.Label3.TabIndex = 100
        Me.Label3.Text = "Logotipo Establecimiento"
        '
        'Nombre_EstablecimientoLabel
        '
        Me.Nombre_EstablecimientoLabel.AutoSize = True
        Me.Nombre_EstablecimientoLabel.Location = New System.Drawing.Point(17, 78)
        Me.Nombre_EstablecimientoLabel.Name = "Nombre_EstablecimientoLabel"
        Me.Nombre_EstablecimientoLabel.Size = New System.Drawing.Size(146, 15)
        Me.Nombre_EstablecimientoLabel.TabIndex = 90
        Me.Nombre_EstablecimientoLabel.Text = "Nombre Establecimiento"
        '
        'Nombre_EstablecimientoTellaNoEditorTexto
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "False"
        Me.Nombre_EstablecimientoTellaNoEditorTexto.Appearance = Appearance1
        Me.Nombre_EstablecimientoTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Nombre_Establecimiento", True))
        Me.Nombre_EstablecimientoTellaNoEditorTexto.Location = New System.Drawing.Point(185, 75)
        Me.Nombre_EstablecimientoTellaNoEditorTexto.Name = "Nombre_EstablecimientoTellaNoEditorTexto"
        Me.Nombre_EstablecimientoTellaNoEditorTexto.Size = New System.Drawing.Size(301, 22)
        Me.Nombre_EstablecimientoTellaNoEditorTexto.TabIndex = 91
        '
        'PassWord
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "False"
        Me.PassWord.Appearance = Appearance2
        Me.PassWord.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "PassWord", True))
        Me.PassWord.Location = New System.Drawing.Point(185, 196)
        Me.PassWord.Name = "PassWord"
        Me.PassWord.Size = New System.Drawing.Size(58, 22)
        Me.PassWord.TabIndex = 90
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Location = New System.Drawing.Point(17, 199)
        Me.PasswordLabel.Name = "PassWordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(65, 15)
        Me.PasswordLabel.TabIndex = 89
        Me.PasswordLabel.Text = "Password"
        '
        'PuertoLabel
        '
        Me.PuertoLabel.AutoSize = True
        Me.PuertoLabel.Location = New System.Drawing.Point(17, 156)
        Me.PuertoLabel.Name = "PuertoLabel"
        Me.PuertoLabel.Size = New System.Drawing.Size(92, 15)
        Me.PuertoLabel.TabIndex = 88
        Me.PuertoLabel.Text = "Puerto Entrada"
        '
        'Puerto
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "False"
        Me.Puerto.Appearance = Appearance3
        Me.Puerto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Puerto", True))
        Me.Puerto.Location = New System.Drawing.Point(185, 152)
        Me.Puerto.Name = "Puerto"
        Me.Puerto.Size = New System.Drawing.Size(82, 22)
        Me.Puerto.TabIndex = 89
        Me.Puerto.Value = Nothing
        '
        'IpGrid
        '
        Me.IpGrid.ArribaAbajo = False
        Me.IpGrid.AsignarLayoutEdicion = True
        Me.IpGrid.AsignarLayoutLectura = False
        Me.IpGrid.BloquearEdicion = False
        Me.IpGrid.DataSource = Me.LinesBindingSource
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IpGrid.DisplayLayout.Appearance = Appearance4
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.IpGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.IpGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.IpGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.IpGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.IpGrid.DisplayLayout.Override.FixedRowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.IpGrid.DisplayLayout.Override.HeaderAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.IpGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IpGrid.DisplayLayout.Override.RowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IpGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance13
        Me.IpGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.IpGrid.Location = New System.Drawing.Point(405, 292)
        Me.IpGrid.Name = "GridIP"
        Me.IpGrid.Size = New System.Drawing.Size(301, 99)
        Me.IpGrid.TabIndex = 88
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_Config_CartaElectronica_LineasIP_Config_CartaElectronica_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(405, 253)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(301, 19)
        Me.Label1.TabIndex = 88
        Me.Label1.Text = "Configuración IP"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'ProfileSearchButton
        '
        Me.ProfileSearchButton.CausesValidation = False
        Me.ProfileSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ProfileSearchButton.Cfg02_TablaSQL = Nothing
        Me.ProfileSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ProfileSearchButton.Cfg04_WhereSQL = ""
        Me.ProfileSearchButton.Cfg05_OrderBySQL = ""
        Me.ProfileSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ProfileSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileSearchButton.Location = New System.Drawing.Point(249, 29)
        Me.ProfileSearchButton.Name = "PerfilBuscar"
        Me.ProfileSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.ProfileSearchButton.TabIndex = 87
        Me.ProfileSearchButton.TabStop = False
        Me.ProfileSearchButton.Text = "..."
        Me.ProfileSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProfileSearchButton.UseVisualStyleBackColor = True
        '
        'ProfileLabel
        '
        Me.ProfileLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileLabel.Cfg01_ControlEnlace = Nothing
        Me.ProfileLabel.cfg02_TablaLectura = Nothing
        Me.ProfileLabel.cfg03_ColumnaLectura = Nothing
        Me.ProfileLabel.cfg04_ColumnaMostrar = Nothing
        Me.ProfileLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileLabel.Location = New System.Drawing.Point(290, 29)
        Me.ProfileLabel.Name = "LblPerfil"
        Me.ProfileLabel.Size = New System.Drawing.Size(323, 21)
        Me.ProfileLabel.TabIndex = 86
        Me.ProfileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProfileLabel.UseMnemonic = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(17, 32)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(133, 15)
        Me.Label50.TabIndex = 85
        Me.Label50.Text = "Código Perfil Artículos"
        '
        'Envio_a_TPVLabel
        '
        Me.Envio_a_TPVLabel.AutoSize = True
        Me.Envio_a_TPVLabel.Location = New System.Drawing.Point(17, 351)
        Me.Envio_a_TPVLabel.Name = "Envio_a_TPVLabel"
        Me.Envio_a_TPVLabel.Size = New System.Drawing.Size(70, 15)
        Me.Envio_a_TPVLabel.TabIndex = 6
        Me.Envio_a_TPVLabel.Text = "Envío a Tpv"
        '
        'Envio_a_TPV
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Envio_a_TPV.Appearance = Appearance14
        Me.Envio_a_TPV.BackColor = System.Drawing.Color.Transparent
        Me.Envio_a_TPV.BloquearEdicion = False
        Me.Envio_a_TPV.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Envio_a_TPV.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Envio_a_TPV", True))
        Me.Envio_a_TPV.ItemAppearance = Appearance15
        Me.Envio_a_TPV.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Envía el cliente"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Envía el empleado"
        Me.Envio_a_TPV.Items.Add(ValueListItem1)
        Me.Envio_a_TPV.Items.Add(ValueListItem2)
        Me.Envio_a_TPV.ItemSpacingHorizontal = 2
        Me.Envio_a_TPV.ItemSpacingVertical = 2
        Me.Envio_a_TPV.Location = New System.Drawing.Point(185, 347)
        Me.Envio_a_TPV.Name = "Envio_a_TPV"
        Me.Envio_a_TPV.Size = New System.Drawing.Size(168, 44)
        Me.Envio_a_TPV.TabIndex = 7
        Me.Envio_a_TPV.TextIndentation = 5
        '
        'Numero_de_MesaLabel
        '
        Me.Numero_de_MesaLabel.AutoSize = True
        Me.Numero_de_MesaLabel.Location = New System.Drawing.Point(17, 275)
        Me.Numero_de_MesaLabel.Name = "Numero_de_MesaLabel"
        Me.Numero_de_MesaLabel.Size = New System.Drawing.Size(103, 15)
        Me.Numero_de_MesaLabel.TabIndex = 4
        Me.Numero_de_MesaLabel.Text = "Número de Mesa"
        '
        'Numero_de_Mesa
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Numero_de_Mesa.Appearance = Appearance16
        Me.Numero_de_Mesa.BackColor = System.Drawing.Color.Transparent
        Me.Numero_de_Mesa.BloquearEdicion = False
        Me.Numero_de_Mesa.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Numero_de_Mesa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Numero_de_Mesa", True))
        Me.Numero_de_Mesa.ItemAppearance = Appearance17
        Me.Numero_de_Mesa.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "Asignar a Tablet"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "Asignar al principio por empleado"
        ValueListItem5.DataValue = 3
        ValueListItem5.DisplayText = "Asignar al final por empleado"
        Me.Numero_de_Mesa.Items.Add(ValueListItem3)
        Me.Numero_de_Mesa.Items.Add(ValueListItem4)
        Me.Numero_de_Mesa.Items.Add(ValueListItem5)
        Me.Numero_de_Mesa.ItemSpacingHorizontal = 2
        Me.Numero_de_Mesa.ItemSpacingVertical = 2
        Me.Numero_de_Mesa.Location = New System.Drawing.Point(185, 275)
        Me.Numero_de_Mesa.Name = "Numero_de_Mesa"
        Me.Numero_de_Mesa.Size = New System.Drawing.Size(229, 61)
        Me.Numero_de_Mesa.TabIndex = 5
        Me.Numero_de_Mesa.TextIndentation = 5
        '
        'Tipo_PrecioLabel
        '
        Me.Tipo_PrecioLabel.AutoSize = True
        Me.Tipo_PrecioLabel.Location = New System.Drawing.Point(17, 241)
        Me.Tipo_PrecioLabel.Name = "Tipo_PrecioLabel"
        Me.Tipo_PrecioLabel.Size = New System.Drawing.Size(91, 15)
        Me.Tipo_PrecioLabel.TabIndex = 2
        Me.Tipo_PrecioLabel.Text = "Tipo Precio 1/5"
        '
        'Tipo_Precio
        '
        Me.Tipo_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Tipo_Precio", True))
        Me.Tipo_Precio.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Tipo_Precio.Location = New System.Drawing.Point(185, 238)
        Me.Tipo_Precio.Name = "Tipo_Precio"
        Me.Tipo_Precio.Size = New System.Drawing.Size(58, 21)
        Me.Tipo_Precio.TabIndex = 3
        Me.Tipo_Precio.Value = Nothing
        '
        'Num_Perfil
        '
        Me.Num_Perfil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Num_Perfil", True))
        Me.Num_Perfil.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Num_Perfil.Location = New System.Drawing.Point(185, 28)
        Me.Num_Perfil.Name = "Num_Perfil"
        Me.Num_Perfil.Size = New System.Drawing.Size(58, 21)
        Me.Num_Perfil.TabIndex = 1
        Me.Num_Perfil.Value = Nothing
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(803, 423)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Texto_Alergenos_Idioma4Label)
        Me.GroupBox4.Controls.Add(Me.Texto_Alergenos_Idioma4)
        Me.GroupBox4.Controls.Add(Me.Texto_Alergenos_Idioma3Label)
        Me.GroupBox4.Controls.Add(Me.Texto_Alergenos_Idioma3)
        Me.GroupBox4.Controls.Add(Me.Texto_Alergenos_Idioma2Label)
        Me.GroupBox4.Controls.Add(Me.Texto_Alergenos_Idioma2)
        Me.GroupBox4.Controls.Add(Me.Texto_Alergenos_Idioma1Label)
        Me.GroupBox4.Controls.Add(Me.Texto_Alergenos_Idioma1)
        Me.GroupBox4.Controls.Add(Me.Texto_VerAlergenos_Idioma4Label)
        Me.GroupBox4.Controls.Add(Me.Texto_VerAlergenos_Idioma4)
        Me.GroupBox4.Controls.Add(Me.Texto_VerAlergenos_Idioma3Label)
        Me.GroupBox4.Controls.Add(Me.Texto_VerAlergenos_Idioma3)
        Me.GroupBox4.Controls.Add(Me.Texto_VerAlergenos_Idioma2Label)
        Me.GroupBox4.Controls.Add(Me.Texto_VerAlergenos_Idioma2)
        Me.GroupBox4.Controls.Add(Me.Texto_VerAlergenos_Idioma1Label)
        Me.GroupBox4.Controls.Add(Me.Texto_VerAlergenos_Idioma1)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(21, 68)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(760, 287)
        Me.GroupBox4.TabIndex = 66
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Traducción Literales"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(420, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(308, 21)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Literal : Alérgenos"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(35, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(308, 21)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Literal : Ver Alégenos"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Texto_Alergenos_Idioma4Label
        '
        Me.Texto_Alergenos_Idioma4Label.AutoSize = True
        Me.Texto_Alergenos_Idioma4Label.Location = New System.Drawing.Point(417, 209)
        Me.Texto_Alergenos_Idioma4Label.Name = "Texto_Alergenos_Idioma4Label"
        Me.Texto_Alergenos_Idioma4Label.Size = New System.Drawing.Size(121, 15)
        Me.Texto_Alergenos_Idioma4Label.TabIndex = 14
        Me.Texto_Alergenos_Idioma4Label.Text = "Traducción Idioma 4"
        '
        'Texto_Alergenos_Idioma4
        '
        Me.Texto_Alergenos_Idioma4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Texto_Alergenos_Idioma4", True))
        Me.Texto_Alergenos_Idioma4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto_Alergenos_Idioma4.Location = New System.Drawing.Point(570, 206)
        Me.Texto_Alergenos_Idioma4.Name = "Texto_Alergenos_Idioma4"
        Me.Texto_Alergenos_Idioma4.Size = New System.Drawing.Size(158, 22)
        Me.Texto_Alergenos_Idioma4.TabIndex = 15
        '
        'Texto_Alergenos_Idioma3Label
        '
        Me.Texto_Alergenos_Idioma3Label.AutoSize = True
        Me.Texto_Alergenos_Idioma3Label.Location = New System.Drawing.Point(417, 176)
        Me.Texto_Alergenos_Idioma3Label.Name = "Texto_Alergenos_Idioma3Label"
        Me.Texto_Alergenos_Idioma3Label.Size = New System.Drawing.Size(121, 15)
        Me.Texto_Alergenos_Idioma3Label.TabIndex = 12
        Me.Texto_Alergenos_Idioma3Label.Text = "Traducción Idioma 3"
        '
        'Texto_Alergenos_Idioma3
        '
        Me.Texto_Alergenos_Idioma3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Texto_Alergenos_Idioma3", True))
        Me.Texto_Alergenos_Idioma3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto_Alergenos_Idioma3.Location = New System.Drawing.Point(570, 173)
        Me.Texto_Alergenos_Idioma3.Name = "Texto_Alergenos_Idioma3"
        Me.Texto_Alergenos_Idioma3.Size = New System.Drawing.Size(158, 22)
        Me.Texto_Alergenos_Idioma3.TabIndex = 13
        '
        'Texto_Alergenos_Idioma2Label
        '
        Me.Texto_Alergenos_Idioma2Label.AutoSize = True
        Me.Texto_Alergenos_Idioma2Label.Location = New System.Drawing.Point(417, 143)
        Me.Texto_Alergenos_Idioma2Label.Name = "Texto_Alergenos_Idioma2Label"
        Me.Texto_Alergenos_Idioma2Label.Size = New System.Drawing.Size(121, 15)
        Me.Texto_Alergenos_Idioma2Label.TabIndex = 10
        Me.Texto_Alergenos_Idioma2Label.Text = "Traducción Idioma 2"
        '
        'Texto_Alergenos_Idioma2
        '
        Me.Texto_Alergenos_Idioma2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Texto_Alergenos_Idioma2", True))
        Me.Texto_Alergenos_Idioma2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto_Alergenos_Idioma2.Location = New System.Drawing.Point(570, 140)
        Me.Texto_Alergenos_Idioma2.Name = "Texto_Alergenos_Idioma2"
        Me.Texto_Alergenos_Idioma2.Size = New System.Drawing.Size(158, 22)
        Me.Texto_Alergenos_Idioma2.TabIndex = 11
        '
        'Texto_Alergenos_Idioma1Label
        '
        Me.Texto_Alergenos_Idioma1Label.AutoSize = True
        Me.Texto_Alergenos_Idioma1Label.Location = New System.Drawing.Point(417, 110)
        Me.Texto_Alergenos_Idioma1Label.Name = "Texto_Alergenos_Idioma1Label"
        Me.Texto_Alergenos_Idioma1Label.Size = New System.Drawing.Size(121, 15)
        Me.Texto_Alergenos_Idioma1Label.TabIndex = 8
        Me.Texto_Alergenos_Idioma1Label.Text = "Traducción Idioma 1"
        '
        'Texto_Alergenos_Idioma1
        '
        Me.Texto_Alergenos_Idioma1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Texto_Alergenos_Idioma1", True))
        Me.Texto_Alergenos_Idioma1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto_Alergenos_Idioma1.Location = New System.Drawing.Point(570, 107)
        Me.Texto_Alergenos_Idioma1.Name = "Texto_Alergenos_Idioma1"
        Me.Texto_Alergenos_Idioma1.Size = New System.Drawing.Size(158, 22)
        Me.Texto_Alergenos_Idioma1.TabIndex = 9
        '
        'Texto_VerAlergenos_Idioma4Label
        '
        Me.Texto_VerAlergenos_Idioma4Label.AutoSize = True
        Me.Texto_VerAlergenos_Idioma4Label.Location = New System.Drawing.Point(32, 209)
        Me.Texto_VerAlergenos_Idioma4Label.Name = "Texto_VerAlergenos_Idioma4Label"
        Me.Texto_VerAlergenos_Idioma4Label.Size = New System.Drawing.Size(121, 15)
        Me.Texto_VerAlergenos_Idioma4Label.TabIndex = 6
        Me.Texto_VerAlergenos_Idioma4Label.Text = "Traducción Idioma 4"
        '
        'Texto_VerAlergenos_Idioma4
        '
        Me.Texto_VerAlergenos_Idioma4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Texto_VerAlergenos_Idioma4", True))
        Me.Texto_VerAlergenos_Idioma4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto_VerAlergenos_Idioma4.Location = New System.Drawing.Point(185, 206)
        Me.Texto_VerAlergenos_Idioma4.Name = "Texto_VerAlergenos_Idioma4"
        Me.Texto_VerAlergenos_Idioma4.Size = New System.Drawing.Size(158, 22)
        Me.Texto_VerAlergenos_Idioma4.TabIndex = 7
        '
        'Texto_VerAlergenos_Idioma3Label
        '
        Me.Texto_VerAlergenos_Idioma3Label.AutoSize = True
        Me.Texto_VerAlergenos_Idioma3Label.Location = New System.Drawing.Point(32, 176)
        Me.Texto_VerAlergenos_Idioma3Label.Name = "Texto_VerAlergenos_Idioma3Label"
        Me.Texto_VerAlergenos_Idioma3Label.Size = New System.Drawing.Size(121, 15)
        Me.Texto_VerAlergenos_Idioma3Label.TabIndex = 4
        Me.Texto_VerAlergenos_Idioma3Label.Text = "Traducción Idioma 3"
        '
        'Texto_VerAlergenos_Idioma3
        '
        Me.Texto_VerAlergenos_Idioma3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Texto_VerAlergenos_Idioma3", True))
        Me.Texto_VerAlergenos_Idioma3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto_VerAlergenos_Idioma3.Location = New System.Drawing.Point(185, 173)
        Me.Texto_VerAlergenos_Idioma3.Name = "Texto_VerAlergenos_Idioma3"
        Me.Texto_VerAlergenos_Idioma3.Size = New System.Drawing.Size(158, 22)
        Me.Texto_VerAlergenos_Idioma3.TabIndex = 5
        '
        'Texto_VerAlergenos_Idioma2Label
        '
        Me.Texto_VerAlergenos_Idioma2Label.AutoSize = True
        Me.Texto_VerAlergenos_Idioma2Label.Location = New System.Drawing.Point(32, 143)
        Me.Texto_VerAlergenos_Idioma2Label.Name = "Texto_VerAlergenos_Idioma2Label"
        Me.Texto_VerAlergenos_Idioma2Label.Size = New System.Drawing.Size(121, 15)
        Me.Texto_VerAlergenos_Idioma2Label.TabIndex = 2
        Me.Texto_VerAlergenos_Idioma2Label.Text = "Traducción Idioma 2"
        '
        'Texto_VerAlergenos_Idioma2
        '
        Me.Texto_VerAlergenos_Idioma2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Texto_VerAlergenos_Idioma2", True))
        Me.Texto_VerAlergenos_Idioma2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto_VerAlergenos_Idioma2.Location = New System.Drawing.Point(184, 140)
        Me.Texto_VerAlergenos_Idioma2.Name = "Texto_VerAlergenos_Idioma2"
        Me.Texto_VerAlergenos_Idioma2.Size = New System.Drawing.Size(159, 22)
        Me.Texto_VerAlergenos_Idioma2.TabIndex = 3
        '
        'Texto_VerAlergenos_Idioma1Label
        '
        Me.Texto_VerAlergenos_Idioma1Label.AutoSize = True
        Me.Texto_VerAlergenos_Idioma1Label.Location = New System.Drawing.Point(32, 110)
        Me.Texto_VerAlergenos_Idioma1Label.Name = "Texto_VerAlergenos_Idioma1Label"
        Me.Texto_VerAlergenos_Idioma1Label.Size = New System.Drawing.Size(121, 15)
        Me.Texto_VerAlergenos_Idioma1Label.TabIndex = 0
        Me.Texto_VerAlergenos_Idioma1Label.Text = "Traducción Idioma 1"
        '
        'Texto_VerAlergenos_Idioma1
        '
        Me.Texto_VerAlergenos_Idioma1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Texto_VerAlergenos_Idioma1", True))
        Me.Texto_VerAlergenos_Idioma1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto_VerAlergenos_Idioma1.Location = New System.Drawing.Point(184, 107)
        Me.Texto_VerAlergenos_Idioma1.Name = "Texto_VerAlergenos_Idioma1"
        Me.Texto_VerAlergenos_Idioma1.Size = New System.Drawing.Size(159, 22)
        Me.Texto_VerAlergenos_Idioma1.TabIndex = 1
        '
        'MainTabs
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance18
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance20.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance20.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance20.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance20
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Location = New System.Drawing.Point(12, 114)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(807, 449)
        Me.MainTabs.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Idiomas"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(803, 423)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.Terminal)
        Me.Panel1.Controls.Add(Me.TerminalBuscar)
        Me.Panel1.Controls.Add(Me.TerminalLabel)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(12, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(807, 58)
        Me.Panel1.TabIndex = 33
        '
        'Descripcion
        '
        Me.Descripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Descripcion.Cfg01_ControlEnlace = Nothing
        Me.Descripcion.cfg02_TablaLectura = Nothing
        Me.Descripcion.cfg03_ColumnaLectura = Nothing
        Me.Descripcion.cfg04_ColumnaMostrar = Nothing
        Me.Descripcion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion.Location = New System.Drawing.Point(310, 19)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(354, 21)
        Me.Descripcion.TabIndex = 89
        Me.Descripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Descripcion.UseMnemonic = False
        '
        'Terminal
        '
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(204, 18)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(58, 21)
        Me.Terminal.TabIndex = 85
        Me.Terminal.Value = Nothing
        '
        'TerminalBuscar
        '
        Me.TerminalBuscar.CausesValidation = False
        Me.TerminalBuscar.Cfg01_ControlEnlace = Nothing
        Me.TerminalBuscar.Cfg02_TablaSQL = Nothing
        Me.TerminalBuscar.Cfg03_ColumnasSQL = "*"
        Me.TerminalBuscar.Cfg04_WhereSQL = ""
        Me.TerminalBuscar.Cfg05_OrderBySQL = ""
        Me.TerminalBuscar.Cfg06_Enlazado_A_Clave = False
        Me.TerminalBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalBuscar.Location = New System.Drawing.Point(268, 18)
        Me.TerminalBuscar.Name = "TerminalBuscar"
        Me.TerminalBuscar.Size = New System.Drawing.Size(35, 21)
        Me.TerminalBuscar.TabIndex = 80
        Me.TerminalBuscar.TabStop = False
        Me.TerminalBuscar.Text = "..."
        Me.TerminalBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TerminalBuscar.UseVisualStyleBackColor = True
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.BackColor = System.Drawing.Color.Transparent
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(114, 21)
        Me.TerminalLabel.Name = "TerminalLabel"
        Me.TerminalLabel.Size = New System.Drawing.Size(56, 15)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Terminal"
        '
        'ActionToolStrip
        '
        Me.ActionToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.ActionToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActionToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ActionToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SendDataButton, Me.ReceiveDataButton})
        Me.ActionToolStrip.Location = New System.Drawing.Point(0, 569)
        Me.ActionToolStrip.Name = "ToolStrip1"
        Me.ActionToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ActionToolStrip.Size = New System.Drawing.Size(831, 25)
        Me.ActionToolStrip.TabIndex = 34
        Me.ActionToolStrip.Text = "ToolStrip1"
        '
        'SendDataButton
        '
        Me.SendDataButton.Image = Global.My.Resources.Resources.Image43
        Me.SendDataButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SendDataButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SendDataButton.Name = "EnviarDatos"
        Me.SendDataButton.Size = New System.Drawing.Size(92, 22)
        Me.SendDataButton.Text = "Enviar Datos"
        Me.SendDataButton.ToolTipText = "Enviar datos a la carta electrónica"
        '
        'ReceiveDataButton
        '
        Me.ReceiveDataButton.Image = Global.My.Resources.Resources.Image44
        Me.ReceiveDataButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ReceiveDataButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ReceiveDataButton.Name = "RecibirDatos"
        Me.ReceiveDataButton.Size = New System.Drawing.Size(96, 22)
        Me.ReceiveDataButton.Text = "Recibir Datos"
        Me.ReceiveDataButton.ToolTipText = "Enviar datos a la carta electrónica"
        '
        'CartaElectronicaConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(831, 594)
        Me.Name = "FormConfig_CartaElectronica"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_EstablecimientoTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Puerto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IpGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Envio_a_TPV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero_de_Mesa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Perfil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Texto_Alergenos_Idioma4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_Alergenos_Idioma3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_Alergenos_Idioma2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_Alergenos_Idioma1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_VerAlergenos_Idioma4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_VerAlergenos_Idioma3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_VerAlergenos_Idioma2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_VerAlergenos_Idioma1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ActionToolStrip.ResumeLayout(False)
        Me.ActionToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TerminalBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigCartaElectronica
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Envio_a_TPV As CapaUtil.TellaNoEditorOption
    Friend WithEvents Numero_de_Mesa As CapaUtil.TellaNoEditorOption
    Friend WithEvents Tipo_Precio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Num_Perfil As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ProfileSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ProfileLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Envio_a_TPVLabel As System.Windows.Forms.Label
    Friend WithEvents Numero_de_MesaLabel As System.Windows.Forms.Label
    Friend WithEvents Tipo_PrecioLabel As System.Windows.Forms.Label
    Friend WithEvents IpGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Descripcion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Puerto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PuertoLabel As System.Windows.Forms.Label
    Friend WithEvents PassWord As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_EstablecimientoTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ImagePathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ClearImageButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AssignImageButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Nombre_EstablecimientoLabel As System.Windows.Forms.Label
    Friend WithEvents ActionToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents SendDataButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImagePreview As CapaUtil.zPLU
    Friend WithEvents ReceiveDataButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Texto_Alergenos_Idioma4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Texto_Alergenos_Idioma3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Texto_Alergenos_Idioma2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Texto_Alergenos_Idioma1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Texto_VerAlergenos_Idioma4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Texto_VerAlergenos_Idioma3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Texto_VerAlergenos_Idioma2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Texto_VerAlergenos_Idioma1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Texto_Alergenos_Idioma4Label As System.Windows.Forms.Label
    Friend WithEvents Texto_Alergenos_Idioma3Label As System.Windows.Forms.Label
    Friend WithEvents Texto_Alergenos_Idioma2Label As System.Windows.Forms.Label
    Friend WithEvents Texto_Alergenos_Idioma1Label As System.Windows.Forms.Label
    Friend WithEvents Texto_VerAlergenos_Idioma4Label As System.Windows.Forms.Label
    Friend WithEvents Texto_VerAlergenos_Idioma3Label As System.Windows.Forms.Label
    Friend WithEvents Texto_VerAlergenos_Idioma2Label As System.Windows.Forms.Label
    Friend WithEvents Texto_VerAlergenos_Idioma1Label As System.Windows.Forms.Label
End Class
