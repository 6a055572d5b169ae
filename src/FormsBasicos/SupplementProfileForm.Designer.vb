<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SupplementProfileForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento_Incluido")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SumarPrecioAlAnyadir")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RestarPrecioAlQuitar")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Idioma")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Descripcion_SyleNex = New CapaUtil.TellaNoEditorTexto()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.ArticlesGrid = New CapaUtil.TellaNoGrid()
        Me.LinesSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClearAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearLineButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FirstButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LastButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NextButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PreviousButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.zbusca_codigo = New CapaUtil.TellaNoBotonBuscador()
        Me.FastFoodTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.DepartmentPluContainer = New CapaUtil.zContenedorPLUs()
        Me.PluContainer = New CapaUtil.zContenedorPLUs()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.LanguagesGrid = New CapaUtil.TellaNoGrid()
        Me.ProfileHeaderSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProfileDataSet = New CapaDatos.DsPerfil_Suplementos()
        Me.LanguagesSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.Descripcion_SyleNex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FastFoodTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FastFoodTabs.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.LanguagesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileHeaderSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LanguagesSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FastFoodTabs)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(947, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.FastFoodTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Label92)
        Me.UltraTabPageControl1.Controls.Add(Me.Descripcion_SyleNex)
        Me.UltraTabPageControl1.Controls.Add(Me.Label1)
        Me.UltraTabPageControl1.Controls.Add(Me.Descripcion)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl1.Controls.Add(Me.ArticlesGrid)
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
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(930, 347)
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(83, 84)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(109, 14)
        Me.Label92.TabIndex = 462
        Me.Label92.Text = "(Customer and Food)"
        '
        'Descripcion_SyleNex
        '
        Me.Descripcion_SyleNex.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileHeaderSource, "Descripcion_SyleNex", True))
        Me.Descripcion_SyleNex.Location = New System.Drawing.Point(216, 65)
        Me.Descripcion_SyleNex.Name = "Descripcion_SyleNex"
        Me.Descripcion_SyleNex.Size = New System.Drawing.Size(445, 22)
        Me.Descripcion_SyleNex.TabIndex = 83
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(83, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 15)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Descripción"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileHeaderSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(216, 37)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(445, 22)
        Me.Descripcion.TabIndex = 81
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileHeaderSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(216, 10)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(64, 22)
        Me.Codigo.TabIndex = 80
        Me.Codigo.Value = Nothing
        '
        'ArticlesGrid
        '
        Me.ArticlesGrid.ArribaAbajo = False
        Me.ArticlesGrid.AsignarLayoutEdicion = True
        Me.ArticlesGrid.AsignarLayoutLectura = False
        Me.ArticlesGrid.BloquearEdicion = False
        Me.ArticlesGrid.DataSource = Me.LinesSource
        Me.ArticlesGrid.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ArticlesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ArticlesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.ArticlesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticlesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticlesGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Me.ArticlesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ArticlesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.ArticlesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.ArticlesGrid.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.ArticlesGrid.Location = New System.Drawing.Point(6, 100)
        Me.ArticlesGrid.Name = "Grid_Articulos"
        Me.ArticlesGrid.Size = New System.Drawing.Size(845, 242)
        Me.ArticlesGrid.TabIndex = 79
        '
        'LinesSource
        '
        Me.LinesSource.DataMember = "FK_Perfil_Suplementos_Lineas_Perfil_Suplementos_Cabecera"
        Me.LinesSource.DataSource = Me.ProfileHeaderSource
        '
        'ClearAllButton
        '
        Me.ClearAllButton.Appearance = Appearance11
        Me.ClearAllButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearAllButton.ConHover = True
        Me.ClearAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ClearAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClearAllButton.Image = Nothing
        Me.ClearAllButton.Location = New System.Drawing.Point(867, 224)
        Me.ClearAllButton.Name = "zbtn_borrar_todo"
        Me.ClearAllButton.PressedAppearance = Appearance11
        Me.ClearAllButton.Size = New System.Drawing.Size(55, 33)
        Me.ClearAllButton.TabIndex = 77
        Me.ClearAllButton.Text = "Todo"
        Me.ClearAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ClearLineButton
        '
        Me.ClearLineButton.Appearance = Appearance12
        Me.ClearLineButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearLineButton.ConHover = True
        Me.ClearLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ClearLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClearLineButton.Image = Nothing
        Me.ClearLineButton.Location = New System.Drawing.Point(867, 184)
        Me.ClearLineButton.Name = "zbtn_borrar_linea"
        Me.ClearLineButton.PressedAppearance = Appearance12
        Me.ClearLineButton.Size = New System.Drawing.Size(55, 33)
        Me.ClearLineButton.TabIndex = 76
        Me.ClearLineButton.Text = "Linea"
        Me.ClearLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'FirstButton
        '
        Me.FirstButton.Appearance = Appearance13
        Me.FirstButton.BackColor = System.Drawing.Color.Transparent
        Me.FirstButton.ConHover = True
        Me.FirstButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FirstButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.FirstButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Primero
        Me.FirstButton.Image = Nothing
        Me.FirstButton.Location = New System.Drawing.Point(867, 97)
        Me.FirstButton.Name = "zbtn_Inicio"
        Me.FirstButton.PressedAppearance = Appearance13
        Me.FirstButton.Size = New System.Drawing.Size(55, 33)
        Me.FirstButton.TabIndex = 75
        Me.FirstButton.Text = Nothing
        Me.FirstButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FirstButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'LastButton
        '
        Me.LastButton.Appearance = Appearance14
        Me.LastButton.BackColor = System.Drawing.Color.Transparent
        Me.LastButton.ConHover = True
        Me.LastButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LastButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.LastButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ultimo
        Me.LastButton.Image = Nothing
        Me.LastButton.Location = New System.Drawing.Point(867, 309)
        Me.LastButton.Name = "zbtn_Ultima"
        Me.LastButton.PressedAppearance = Appearance14
        Me.LastButton.Size = New System.Drawing.Size(55, 33)
        Me.LastButton.TabIndex = 74
        Me.LastButton.Text = Nothing
        Me.LastButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LastButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'NextButton
        '
        Me.NextButton.Appearance = Appearance15
        Me.NextButton.BackColor = System.Drawing.Color.Transparent
        Me.NextButton.ConHover = True
        Me.NextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.NextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Siguiente
        Me.NextButton.Image = Nothing
        Me.NextButton.Location = New System.Drawing.Point(867, 270)
        Me.NextButton.Name = "zbtn_Siguiente"
        Me.NextButton.PressedAppearance = Appearance15
        Me.NextButton.Size = New System.Drawing.Size(55, 33)
        Me.NextButton.TabIndex = 73
        Me.NextButton.Text = Nothing
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Avanzar
        '
        'PreviousButton
        '
        Me.PreviousButton.Appearance = Appearance16
        Me.PreviousButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousButton.ConHover = True
        Me.PreviousButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.PreviousButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anterior
        Me.PreviousButton.Image = Nothing
        Me.PreviousButton.Location = New System.Drawing.Point(867, 136)
        Me.PreviousButton.Name = "zbtn_Anterior"
        Me.PreviousButton.PressedAppearance = Appearance16
        Me.PreviousButton.Size = New System.Drawing.Size(55, 33)
        Me.PreviousButton.TabIndex = 72
        Me.PreviousButton.Text = Nothing
        Me.PreviousButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Retroceder
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(83, 39)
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
        Me.CodigoLabel.Location = New System.Drawing.Point(83, 13)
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
        Me.zbusca_codigo.Location = New System.Drawing.Point(286, 10)
        Me.zbusca_codigo.Name = "zbusca_codigo"
        Me.zbusca_codigo.Size = New System.Drawing.Size(35, 20)
        Me.zbusca_codigo.TabIndex = 50
        Me.zbusca_codigo.TabStop = False
        Me.zbusca_codigo.Text = "..."
        Me.zbusca_codigo.UseVisualStyleBackColor = True
        '
        'FastFoodTabs
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Me.FastFoodTabs.ActiveTabAppearance = Appearance17
        Me.FastFoodTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance18.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.FastFoodTabs.Appearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.FastFoodTabs.ClientAreaAppearance = Appearance19
        Me.FastFoodTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.FastFoodTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.FastFoodTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.FastFoodTabs.Location = New System.Drawing.Point(7, 46)
        Me.FastFoodTabs.Name = "utb_fastfood"
        Me.FastFoodTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.FastFoodTabs.Size = New System.Drawing.Size(934, 373)
        Me.FastFoodTabs.TabIndex = 50
        UltraTab1.Key = "Datos_generales"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos generales"
        UltraTab2.Key = "Idiomas"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Idiomas (Customer and Food)"
        Me.FastFoodTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.FastFoodTabs.TabStop = False
        Me.FastFoodTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(930, 347)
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
        Me.DepartmentPluContainer.Size = New System.Drawing.Size(249, 258)
        Me.DepartmentPluContainer.TabIndex = 0
        Me.DepartmentPluContainer.TabStop = False
        Me.DepartmentPluContainer.TamanyoBordePLUs = 1
        Me.DepartmentPluContainer.Text = "ZContenedorPLUs1"
        Me.DepartmentPluContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.DepartmentPluContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Fila
        '
        'PluContainer
        '
        Me.PluContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PluContainer.BorderColor = System.Drawing.Color.Black
        Me.PluContainer.BorderRadius = 0
        Me.PluContainer.BorderSize = 1
        Me.PluContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PluContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.PluContainer.ColorDegradadoPLUs = False
        Me.PluContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.PluContainer.ImagenPluHeight = 56
        Me.PluContainer.ImagenPluWidth = 56
        Me.PluContainer.Location = New System.Drawing.Point(261, 6)
        Me.PluContainer.MargenHor = 5
        Me.PluContainer.MargenVer = 5
        Me.PluContainer.Multipagina = True
        Me.PluContainer.Name = "zcont_plus"
        Me.PluContainer.Pagina = 0
        Me.PluContainer.PlusConSubtitulo = False
        Me.PluContainer.SeparacionMinimaHor = 3
        Me.PluContainer.SeparacionMinimaVer = 3
        Me.PluContainer.Size = New System.Drawing.Size(664, 258)
        Me.PluContainer.TabIndex = 0
        Me.PluContainer.TabStop = False
        Me.PluContainer.TamanyoBordePLUs = 1
        Me.PluContainer.Text = "ZContenedorPLUs2"
        Me.PluContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.PluContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Fila
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.DepartmentPluContainer)
        Me.Panel1.Controls.Add(Me.PluContainer)
        Me.Panel1.Location = New System.Drawing.Point(7, 425)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(934, 271)
        Me.Panel1.TabIndex = 88
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.LanguagesGrid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(930, 347)
        '
        'LanguagesGrid
        '
        Me.LanguagesGrid.ArribaAbajo = False
        Me.LanguagesGrid.AsignarLayoutEdicion = True
        Me.LanguagesGrid.AsignarLayoutLectura = False
        Me.LanguagesGrid.BloquearEdicion = False
        Me.LanguagesGrid.DataSource = Me.LanguagesSource
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LanguagesGrid.DisplayLayout.Appearance = Appearance20
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridColumn10.Header.VisiblePosition = 3
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
        Me.LanguagesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LanguagesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LanguagesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance21.ForeColor = System.Drawing.Color.Black
        Me.LanguagesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LanguagesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LanguagesGrid.DisplayLayout.Override.HeaderAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LanguagesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LanguagesGrid.DisplayLayout.Override.RowAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LanguagesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance26
        Appearance27.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance29
        Me.LanguagesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.LanguagesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanguagesGrid.Location = New System.Drawing.Point(152, 36)
        Me.LanguagesGrid.Name = "GridIdiomas"
        Me.LanguagesGrid.Size = New System.Drawing.Size(591, 288)
        Me.LanguagesGrid.TabIndex = 106
        '
        'ProfileHeaderSource
        '
        Me.ProfileHeaderSource.DataMember = "Perfil_Suplementos_Cabecera"
        Me.ProfileHeaderSource.DataSource = Me.ProfileDataSet
        '
        'ProfileDataSet
        '
        Me.ProfileDataSet.DataSetName = "DsPerfil_Suplementos"
        Me.ProfileDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LanguagesSource
        '
        Me.LanguagesSource.DataMember = "FK_Perfil_Suplementos_Idiomas_Perfil_Suplementos_Cabecera"
        Me.LanguagesSource.DataSource = Me.ProfileHeaderSource
        '
        'FormPerfilSuplementos
        '
        Me.ClientSize = New System.Drawing.Size(947, 704)
        Me.Name = "FormPerfilSuplementos"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.Descripcion_SyleNex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FastFoodTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FastFoodTabs.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.LanguagesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileHeaderSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LanguagesSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FastFoodTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents zbusca_codigo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DepartmentPluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents PluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents DescripcionLabel As System.Windows.Forms.Label
    Private WithEvents CodigoLabel As System.Windows.Forms.Label

    Friend WithEvents ClearAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FirstButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LastButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArticlesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ProfileHeaderSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProfileDataSet As CapaDatos.DsPerfil_Suplementos
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LinesSource As System.Windows.Forms.BindingSource
    Friend WithEvents Descripcion_SyleNex As CapaUtil.TellaNoEditorTexto
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents LanguagesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents LanguagesSource As System.Windows.Forms.BindingSource
End Class
