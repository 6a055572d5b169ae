<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CartaElectronicaAlergiasForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Idioma")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_General")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook5 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Descripcion_Idioma4 = New CapaUtil.TellaNoEditorTexto
        Me.AllergyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCartaElectronica_Alergias = New CapaDatos.DsCartaElectronica_Alergias
        Me.Descripcion_Idioma3 = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Idioma2 = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Idioma1 = New CapaUtil.TellaNoEditorTexto
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.IconSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Ruta_Icono = New CapaUtil.zPLU
        Me.DescriptionLabel = New CapaUtil.TellaNoLabelAsociado
        Me.Label5 = New System.Windows.Forms.Label
        Me.DescriptionLinkedEditor = New CapaUtil.TellaNoEditorTexto
        Me.Grid = New CapaUtil.TellaNoGrid
        Me.LineBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.LblCodigo = New System.Windows.Forms.Label
        Me.MainTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.IconClearButton = New CapaUtil.TellaNoBotonBuscador
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Descripcion_Idioma4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllergyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCartaElectronica_Alergias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Idioma3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Idioma2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Idioma1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.DescriptionLinkedEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(932, 546)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(889, 386)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Descripcion_Idioma4)
        Me.GroupBox2.Controls.Add(Me.Descripcion_Idioma3)
        Me.GroupBox2.Controls.Add(Me.Descripcion_Idioma2)
        Me.GroupBox2.Controls.Add(Me.Descripcion_Idioma1)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(840, 373)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Idiomas Carta Electronica"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(41, 258)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 15)
        Me.Label4.TabIndex = 89
        Me.Label4.Text = "Descripción Idioma 4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(41, 194)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 15)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Descripción Idioma 3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(41, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 15)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "Descripción Idioma 2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(41, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 15)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "Descripción Idioma 1"
        '
        'Descripcion_Idioma4
        '
        Me.Descripcion_Idioma4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AllergyBindingSource, "Descripcion_Idioma4", True))
        Me.Descripcion_Idioma4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Descripcion_Idioma4.Location = New System.Drawing.Point(201, 256)
        CType(Me.Descripcion_Idioma4, Infragistics.Win.UltraWinEditors.UltraTextEditor).Multiline = True
        Me.Descripcion_Idioma4.Name = "Descripcion_Idioma4"
        Me.Descripcion_Idioma4.Size = New System.Drawing.Size(599, 53)
        Me.Descripcion_Idioma4.TabIndex = 85
        '
        'AllergyBindingSource
        '
        Me.AllergyBindingSource.DataMember = "CartaElectronica_Alergias"
        Me.AllergyBindingSource.DataSource = Me.DsCartaElectronica_Alergias
        '
        'DsCartaElectronica_Alergias
        '
        Me.DsCartaElectronica_Alergias.DataSetName = "DsCartaElectronica_Alergias"
        Me.DsCartaElectronica_Alergias.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Descripcion_Idioma3
        '
        Me.Descripcion_Idioma3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AllergyBindingSource, "Descripcion_Idioma3", True))
        Me.Descripcion_Idioma3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Descripcion_Idioma3.Location = New System.Drawing.Point(201, 192)
        CType(Me.Descripcion_Idioma3, Infragistics.Win.UltraWinEditors.UltraTextEditor).Multiline = True
        Me.Descripcion_Idioma3.Name = "Descripcion_Idioma3"
        Me.Descripcion_Idioma3.Size = New System.Drawing.Size(599, 53)
        Me.Descripcion_Idioma3.TabIndex = 84
        '
        'Descripcion_Idioma2
        '
        Me.Descripcion_Idioma2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AllergyBindingSource, "Descripcion_Idioma2", True))
        Me.Descripcion_Idioma2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Descripcion_Idioma2.Location = New System.Drawing.Point(201, 128)
        CType(Me.Descripcion_Idioma2, Infragistics.Win.UltraWinEditors.UltraTextEditor).Multiline = True
        Me.Descripcion_Idioma2.Name = "Descripcion_Idioma2"
        Me.Descripcion_Idioma2.Size = New System.Drawing.Size(599, 53)
        Me.Descripcion_Idioma2.TabIndex = 83
        '
        'Descripcion_Idioma1
        '
        Me.Descripcion_Idioma1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AllergyBindingSource, "Descripcion_Idioma1", True))
        Me.Descripcion_Idioma1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Descripcion_Idioma1.Location = New System.Drawing.Point(201, 64)
        CType(Me.Descripcion_Idioma1, Infragistics.Win.UltraWinEditors.UltraTextEditor).Multiline = True
        Me.Descripcion_Idioma1.Name = "Descripcion_Idioma1"
        Me.Descripcion_Idioma1.Size = New System.Drawing.Size(599, 53)
        Me.Descripcion_Idioma1.TabIndex = 82
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.IconClearButton)
        Me.UltraTabPageControl2.Controls.Add(Me.IconSearchButton)
        Me.UltraTabPageControl2.Controls.Add(Me.Ruta_Icono)
        Me.UltraTabPageControl2.Controls.Add(Me.DescriptionLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.Label5)
        Me.UltraTabPageControl2.Controls.Add(Me.DescriptionLinkedEditor)
        Me.UltraTabPageControl2.Controls.Add(Me.Grid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(889, 386)
        '
        'IconSearchButton
        '
        Me.IconSearchButton.CausesValidation = False
        Me.IconSearchButton.Cfg01_ControlEnlace = Nothing
        Me.IconSearchButton.Cfg02_TablaSQL = Nothing
        Me.IconSearchButton.Cfg03_ColumnasSQL = "*"
        Me.IconSearchButton.Cfg04_WhereSQL = ""
        Me.IconSearchButton.Cfg05_OrderBySQL = ""
        Me.IconSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.IconSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IconSearchButton.Location = New System.Drawing.Point(805, 16)
        Me.IconSearchButton.Name = "BuscarIcono"
        Me.IconSearchButton.Size = New System.Drawing.Size(35, 25)
        Me.IconSearchButton.TabIndex = 407
        Me.IconSearchButton.TabStop = False
        Me.IconSearchButton.Text = "..."
        Me.IconSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.IconSearchButton.UseVisualStyleBackColor = True
        '
        'Ruta_Icono
        '
        Me.Ruta_Icono.AltoImagen = 30
        Me.Ruta_Icono.AnchoImagen = 30
        Me.Ruta_Icono.Codigo = ""
        Me.Ruta_Icono.ColorBorde = System.Drawing.Color.Black
        Me.Ruta_Icono.ColorDegradado = False
        Me.Ruta_Icono.ColorFondo = System.Drawing.Color.White
        Me.Ruta_Icono.ColorFondoOle = 16777215
        Me.Ruta_Icono.ColorLetra = System.Drawing.Color.White
        Me.Ruta_Icono.ColorLetraOle = 16777215
        Me.Ruta_Icono.ColorSubtitulo = System.Drawing.Color.Transparent
        Me.Ruta_Icono.DataBindings.Add(New System.Windows.Forms.Binding("Foto", Me.AllergyBindingSource, "Ruta_Icono", True))
        Me.Ruta_Icono.Deshabilitado = False
        Me.Ruta_Icono.Enabled = False
        Me.Ruta_Icono.IndiceEnContenedor = -1
        Me.Ruta_Icono.Location = New System.Drawing.Point(770, 13)
        Me.Ruta_Icono.Name = "Ruta_Icono"
        Me.Ruta_Icono.Size = New System.Drawing.Size(30, 30)
        Me.Ruta_Icono.Subtitulo = False
        Me.Ruta_Icono.TabIndex = 0
        Me.Ruta_Icono.TabStop = False
        Me.Ruta_Icono.TamanyoBorde = 1
        Me.Ruta_Icono.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.LetraYColor
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel.Cfg01_ControlEnlace = Nothing
        Me.DescriptionLabel.cfg02_TablaLectura = Nothing
        Me.DescriptionLabel.cfg03_ColumnaLectura = Nothing
        Me.DescriptionLabel.cfg04_ColumnaMostrar = Nothing
        Me.DescriptionLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AllergyBindingSource, "Descripcion_Idioma1", True))
        Me.DescriptionLabel.Location = New System.Drawing.Point(85, 19)
        Me.DescriptionLabel.Name = "Descripcion_Idioma1Tres"
        Me.DescriptionLabel.Size = New System.Drawing.Size(676, 21)
        Me.DescriptionLabel.TabIndex = 88
        Me.DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescriptionLabel.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 15)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "Descripción"
        '
        'DescriptionLinkedEditor
        '
        Me.DescriptionLinkedEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AllergyBindingSource, "Descripcion_Idioma1", True))
        Me.DescriptionLinkedEditor.Location = New System.Drawing.Point(84, 18)
        Me.DescriptionLinkedEditor.Name = "Descripcion_Idioma1Dos"
        Me.DescriptionLinkedEditor.Size = New System.Drawing.Size(677, 22)
        Me.DescriptionLinkedEditor.TabIndex = 4
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.LineBindingSource
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance61
        UltraGridColumn101.Header.VisiblePosition = 0
        UltraGridColumn102.Header.VisiblePosition = 1
        UltraGridColumn103.Header.VisiblePosition = 2
        UltraGridColumn104.Header.VisiblePosition = 3
        UltraGridBand13.Columns.AddRange(New Object() {UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand13)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance62.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance62
        Appearance63.BackColor = System.Drawing.Color.White
        Appearance63.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance63
        Appearance64.BackColor = System.Drawing.Color.White
        Appearance64.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance64.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance64
        Appearance65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance65
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance67
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance32
        Appearance38.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook5.Appearance = Appearance38
        Appearance72.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook5.ThumbAppearance = Appearance72
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook5.TrackAppearance = Appearance36
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook5
        Me.Grid.Location = New System.Drawing.Point(7, 55)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(879, 326)
        Me.Grid.TabIndex = 3
        '
        'LineBindingSource
        '
        Me.LineBindingSource.DataMember = "FK_Alergias_Lineas_Idiomas_CartaElectronica_Alergias"
        Me.LineBindingSource.DataSource = Me.AllergyBindingSource
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AllergyBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(108, 18)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(79, 21)
        Me.Codigo.TabIndex = 80
        Me.Codigo.Value = Nothing
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(193, 18)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 21)
        Me.CodigoBuscar.TabIndex = 79
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(28, 21)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código"
        '
        'MainTabs
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance1
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabs.Appearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabs.ClientAreaAppearance = Appearance3
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Location = New System.Drawing.Point(6, 72)
        Me.MainTabs.Name = "Marco"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(893, 412)
        Me.MainTabs.TabIndex = 32
        UltraTab9.Key = "General"
        UltraTab9.TabPage = Me.UltraTabPageControl1
        UltraTab9.Text = "Datos Generales"
        UltraTab10.Key = "Idiomas"
        UltraTab10.TabPage = Me.UltraTabPageControl2
        UltraTab10.Text = "Idiomas Jalsavelnda"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab9, UltraTab10})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(889, 386)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Codigo)
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Controls.Add(Me.LblCodigo)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(7, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(889, 58)
        Me.Panel1.TabIndex = 35
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.MainTabs)
        Me.Panel2.Location = New System.Drawing.Point(7, 47)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(913, 492)
        Me.Panel2.TabIndex = 36
        '
        'IconClearButton
        '
        Me.IconClearButton.CausesValidation = False
        Me.IconClearButton.Cfg01_ControlEnlace = Nothing
        Me.IconClearButton.Cfg02_TablaSQL = Nothing
        Me.IconClearButton.Cfg03_ColumnasSQL = "*"
        Me.IconClearButton.Cfg04_WhereSQL = ""
        Me.IconClearButton.Cfg05_OrderBySQL = ""
        Me.IconClearButton.Cfg06_Enlazado_A_Clave = False
        Me.IconClearButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IconClearButton.Image = My.Resources.Resources.yvf
        Me.IconClearButton.Location = New System.Drawing.Point(846, 16)
        Me.IconClearButton.Name = "BorrarIcono"
        Me.IconClearButton.Size = New System.Drawing.Size(35, 25)
        Me.IconClearButton.TabIndex = 409
        Me.IconClearButton.TabStop = False
        Me.IconClearButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.IconClearButton.UseVisualStyleBackColor = True
        '
        'CartaElectronicaAlergiasForm
        '
        Me.ClientSize = New System.Drawing.Size(932, 546)
        Me.Name = "FormCartaElectronica_Alergias"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Descripcion_Idioma4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllergyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCartaElectronica_Alergias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Idioma3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Idioma2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Idioma1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.DescriptionLinkedEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Idioma4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents AllergyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCartaElectronica_Alergias As CapaDatos.DsCartaElectronica_Alergias
    Friend WithEvents Descripcion_Idioma3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Idioma2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Idioma1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents LineBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DescriptionLinkedEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DescriptionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Ruta_Icono As CapaUtil.zPLU
    Friend WithEvents IconSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents IconClearButton As CapaUtil.TellaNoBotonBuscador
End Class
