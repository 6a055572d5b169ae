Partial Class SuggestionsForm
    Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodPLU")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_articulo", 0)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.SuggestionsGrid = New CapaUtil.TellaNoGrid()
        Me.ArticlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SuggestionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSugerencias = New CapaDatos.DsSugerencias()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.ClearAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearLineButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FirstButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LastButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NextButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PreviousButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.zbusca_codigo = New CapaUtil.TellaNoBotonBuscador()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.DepartmentPluContainer = New CapaUtil.zContenedorPLUs()
        Me.PlusContainer = New CapaUtil.zContenedorPLUs()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.SuggestionsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuggestionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSugerencias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(770, 702)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.SuggestionsGrid)
        Me.UltraTabPageControl1.Controls.Add(Me.Descripcion)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl1.Controls.Add(Me.ClearAllButton)
        Me.UltraTabPageControl1.Controls.Add(Me.ClearLineButton)
        Me.UltraTabPageControl1.Controls.Add(Me.FirstButton)
        Me.UltraTabPageControl1.Controls.Add(Me.LastButton)
        Me.UltraTabPageControl1.Controls.Add(Me.NextButton)
        Me.UltraTabPageControl1.Controls.Add(Me.PreviousButton)
        Me.UltraTabPageControl1.Controls.Add(Me.DescripcionLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.zbusca_codigo)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(751, 364)
        '
        'SuggestionsGrid
        '
        Me.SuggestionsGrid.ArribaAbajo = False
        Me.SuggestionsGrid.AsignarLayoutEdicion = True
        Me.SuggestionsGrid.AsignarLayoutLectura = False
        Me.SuggestionsGrid.BloquearEdicion = False
        Me.SuggestionsGrid.DataSource = Me.ArticlesBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SuggestionsGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.SuggestionsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.SuggestionsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.SuggestionsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.SuggestionsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SuggestionsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SuggestionsGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.SuggestionsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SuggestionsGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SuggestionsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Me.SuggestionsGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.SuggestionsGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.SuggestionsGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook3.Appearance = Appearance11
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook3.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook3.TrackAppearance = Appearance10
        Me.SuggestionsGrid.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.SuggestionsGrid.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.SuggestionsGrid.Location = New System.Drawing.Point(41, 93)
        Me.SuggestionsGrid.Name = "GridSugerencias_Articulos"
        Me.SuggestionsGrid.Size = New System.Drawing.Size(588, 262)
        Me.SuggestionsGrid.TabIndex = 79
        '
        'ArticlesBindingSource
        '
        Me.ArticlesBindingSource.DataMember = "FK_Sugerencias_Articulos_Sugerencias"
        Me.ArticlesBindingSource.DataSource = Me.SuggestionsBindingSource
        '
        'SuggestionsBindingSource
        '
        Me.SuggestionsBindingSource.DataMember = "Sugerencias"
        Me.SuggestionsBindingSource.DataSource = Me.DsSugerencias
        '
        'DsSugerencias
        '
        Me.DsSugerencias.DataSetName = "DsSugerencias"
        Me.DsSugerencias.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SuggestionsBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(216, 45)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(384, 22)
        Me.Descripcion.TabIndex = 79
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SuggestionsBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(216, 18)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(64, 22)
        Me.Codigo.TabIndex = 78
        Me.Codigo.Value = Nothing
        '
        'ClearAllButton
        '
        Me.ClearAllButton.Appearance = Appearance19
        Me.ClearAllButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearAllButton.ConHover = True
        Me.ClearAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ClearAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.ClearAllButton.Image = Nothing
        Me.ClearAllButton.Location = New System.Drawing.Point(653, 224)
        Me.ClearAllButton.Name = "zbtn_borrar_todo"
        Me.ClearAllButton.PressedAppearance = Appearance19
        Me.ClearAllButton.Size = New System.Drawing.Size(55, 28)
        Me.ClearAllButton.TabIndex = 77
        Me.ClearAllButton.Text = "Todo"
        Me.ClearAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ClearLineButton
        '
        Me.ClearLineButton.Appearance = Appearance20
        Me.ClearLineButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearLineButton.ConHover = True
        Me.ClearLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ClearLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.ClearLineButton.Image = Nothing
        Me.ClearLineButton.Location = New System.Drawing.Point(653, 190)
        Me.ClearLineButton.Name = "zbtn_borrar_linea"
        Me.ClearLineButton.PressedAppearance = Appearance20
        Me.ClearLineButton.Size = New System.Drawing.Size(55, 28)
        Me.ClearLineButton.TabIndex = 76
        Me.ClearLineButton.Text = "Linea"
        Me.ClearLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'FirstButton
        '
        Me.FirstButton.Appearance = Appearance21
        Me.FirstButton.BackColor = System.Drawing.Color.Transparent
        Me.FirstButton.ConHover = True
        Me.FirstButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FirstButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.FirstButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.FirstButton.Image = Nothing
        Me.FirstButton.Location = New System.Drawing.Point(653, 93)
        Me.FirstButton.Name = "zbtn_Inicio"
        Me.FirstButton.PressedAppearance = Appearance21
        Me.FirstButton.Size = New System.Drawing.Size(55, 28)
        Me.FirstButton.TabIndex = 75
        Me.FirstButton.Text = Nothing
        Me.FirstButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FirstButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioHorizontal
        '
        'LastButton
        '
        Me.LastButton.Appearance = Appearance22
        Me.LastButton.BackColor = System.Drawing.Color.Transparent
        Me.LastButton.ConHover = True
        Me.LastButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LastButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.LastButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.LastButton.Image = Nothing
        Me.LastButton.Location = New System.Drawing.Point(653, 327)
        Me.LastButton.Name = "zbtn_Ultima"
        Me.LastButton.PressedAppearance = Appearance22
        Me.LastButton.Size = New System.Drawing.Size(55, 28)
        Me.LastButton.TabIndex = 74
        Me.LastButton.Text = Nothing
        Me.LastButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LastButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinHorizontal
        '
        'NextButton
        '
        Me.NextButton.Appearance = Appearance23
        Me.NextButton.BackColor = System.Drawing.Color.Transparent
        Me.NextButton.ConHover = True
        Me.NextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.NextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.NextButton.Image = Nothing
        Me.NextButton.Location = New System.Drawing.Point(653, 293)
        Me.NextButton.Name = "zbtn_Siguiente"
        Me.NextButton.PressedAppearance = Appearance23
        Me.NextButton.Size = New System.Drawing.Size(55, 28)
        Me.NextButton.TabIndex = 73
        Me.NextButton.Text = Nothing
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinHorizontal
        '
        'PreviousButton
        '
        Me.PreviousButton.Appearance = Appearance24
        Me.PreviousButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousButton.ConHover = True
        Me.PreviousButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.PreviousButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.PreviousButton.Image = Nothing
        Me.PreviousButton.Location = New System.Drawing.Point(654, 127)
        Me.PreviousButton.Name = "zbtn_Anterior"
        Me.PreviousButton.PressedAppearance = Appearance24
        Me.PreviousButton.Size = New System.Drawing.Size(55, 28)
        Me.PreviousButton.TabIndex = 72
        Me.PreviousButton.Text = Nothing
        Me.PreviousButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioHorizontal
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(83, 47)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 53
        Me.DescripcionLabel.Text = "Descripción"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(83, 21)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 51
        Me.CodigoLabel.Text = "Código"
        '
        'zbusca_codigo
        '
        Me.zbusca_codigo.CausesValidation = False
        Me.zbusca_codigo.Cfg01_ControlEnlace = Nothing
        Me.zbusca_codigo.Cfg02_TablaSQL = Nothing
        Me.zbusca_codigo.Cfg03_ColumnasSQL = "*"
        Me.zbusca_codigo.Cfg04_WhereSQL = ""
        Me.zbusca_codigo.Cfg05_OrderBySQL = ""
        Me.zbusca_codigo.Cfg06_Enlazado_A_Clave = False
        Me.zbusca_codigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zbusca_codigo.Location = New System.Drawing.Point(286, 18)
        Me.zbusca_codigo.Name = "zbusca_codigo"
        Me.zbusca_codigo.Size = New System.Drawing.Size(35, 20)
        Me.zbusca_codigo.TabIndex = 50
        Me.zbusca_codigo.TabStop = False
        Me.zbusca_codigo.Text = "..."
        Me.zbusca_codigo.UseVisualStyleBackColor = True
        '
        'MainTabs
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance13
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance15
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(7, 44)
        Me.MainTabs.Name = "utb_fastfood"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(755, 390)
        Me.MainTabs.TabIndex = 50
        UltraTab4.Key = "Datos_generales"
        UltraTab4.TabPage = Me.UltraTabPageControl1
        UltraTab4.Text = "Datos generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab4})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(751, 364)
        '
        'DepartmentPluContainer
        '
        Me.DepartmentPluContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DepartmentPluContainer.BorderColor = System.Drawing.Color.Black
        Me.DepartmentPluContainer.BorderRadius = 0
        Me.DepartmentPluContainer.BorderSize = 1
        Me.DepartmentPluContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentPluContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.DepartmentPluContainer.ColorDegradadoPLUs = False
        Me.DepartmentPluContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.DepartmentPluContainer.ImagenPluHeight = 56
        Me.DepartmentPluContainer.ImagenPluWidth = 56
        Me.DepartmentPluContainer.Location = New System.Drawing.Point(6, 6)
        Me.DepartmentPluContainer.MargenHor = 5
        Me.DepartmentPluContainer.MargenVer = 5
        Me.DepartmentPluContainer.Multipagina = True
        Me.DepartmentPluContainer.Name = "zcont_dep"
        Me.DepartmentPluContainer.Pagina = 0
        Me.DepartmentPluContainer.PlusConSubtitulo = False
        Me.DepartmentPluContainer.SeparacionMinimaHor = 3
        Me.DepartmentPluContainer.SeparacionMinimaVer = 3
        Me.DepartmentPluContainer.Size = New System.Drawing.Size(213, 236)
        Me.DepartmentPluContainer.TabIndex = 0
        Me.DepartmentPluContainer.TabStop = False
        Me.DepartmentPluContainer.TamanyoBordePLUs = 1
        Me.DepartmentPluContainer.Text = "ZContenedorPLUs1"
        Me.DepartmentPluContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.DepartmentPluContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'PlusContainer
        '
        Me.PlusContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PlusContainer.BorderColor = System.Drawing.Color.Black
        Me.PlusContainer.BorderRadius = 0
        Me.PlusContainer.BorderSize = 1
        Me.PlusContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlusContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.PlusContainer.ColorDegradadoPLUs = False
        Me.PlusContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.PlusContainer.ImagenPluHeight = 56
        Me.PlusContainer.ImagenPluWidth = 56
        Me.PlusContainer.Location = New System.Drawing.Point(225, 7)
        Me.PlusContainer.MargenHor = 5
        Me.PlusContainer.MargenVer = 5
        Me.PlusContainer.Multipagina = True
        Me.PlusContainer.Name = "zcont_plus"
        Me.PlusContainer.Pagina = 0
        Me.PlusContainer.PlusConSubtitulo = False
        Me.PlusContainer.SeparacionMinimaHor = 3
        Me.PlusContainer.SeparacionMinimaVer = 3
        Me.PlusContainer.Size = New System.Drawing.Size(524, 236)
        Me.PlusContainer.TabIndex = 0
        Me.PlusContainer.TabStop = False
        Me.PlusContainer.TamanyoBordePLUs = 1
        Me.PlusContainer.Text = "ZContenedorPLUs2"
        Me.PlusContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.PlusContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.DepartmentPluContainer)
        Me.Panel1.Controls.Add(Me.PlusContainer)
        Me.Panel1.Location = New System.Drawing.Point(7, 442)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(755, 256)
        Me.Panel1.TabIndex = 88
        '
        'SuggestionsForm
        '
        Me.ClientSize = New System.Drawing.Size(770, 702)
        Me.Name = "FormSugerencias"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.SuggestionsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuggestionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSugerencias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents zbusca_codigo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DepartmentPluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents PlusContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents Panel1 As Panel
    Private WithEvents DescripcionLabel As Label
    Private WithEvents CodigoLabel As Label
    Friend WithEvents ClearAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FirstButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LastButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuggestionsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ArticlesBindingSource As BindingSource
    Friend WithEvents SuggestionsBindingSource As BindingSource
    Friend WithEvents DsSugerencias As CapaDatos.DsSugerencias
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
End Class
