<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PerfilFastFoodForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_articulo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_fijo")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor_unitario")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_base")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_adicional")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DtCoDesc", -1)
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Familias", -1)
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Familia_LanmeVel")
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPerfilFastFood = New CapaDatos.DsPerfilFastFood()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.LinesGrid = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PlusContainer = New CapaUtil.zContenedorPLUs()
        Me.DepartmentsButton = New System.Windows.Forms.Button()
        Me.FamiliesButton = New System.Windows.Forms.Button()
        Me.SearchByNameButton = New System.Windows.Forms.Button()
        Me.IncludeFamilyButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AddFamilyButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RemoveFamilyButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearFamilyButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.IncludeArticleButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AddArticleButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteArticleButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RemoveArticleButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ArticlesGrid = New CapaUtil.TellaNoGrid()
        Me.CoDescBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CoDescDataSet = New CapaDatosProcesos.DsCoDesc()
        Me.DepartmentContainer = New CapaUtil.zContenedorPLUs()
        Me.FamiliesGrid = New CapaUtil.TellaNoGrid()
        Me.FamiliesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFamilias = New CapaDatos_Stocks.DsFamilias()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPerfilFastFood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FastFoodTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FastFoodTabs.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoDescBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoDescDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamiliesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamiliesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.FastFoodTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(947, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.FastFoodTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Descripcion)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl1.Controls.Add(Me.LinesGrid)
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
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(929, 336)
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(216, 45)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(445, 22)
        Me.Descripcion.TabIndex = 81
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "Perfil_FastFood_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.DsPerfilFastFood
        '
        'DsPerfilFastFood
        '
        Me.DsPerfilFastFood.DataSetName = "DsPerfilFastFood"
        Me.DsPerfilFastFood.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(216, 18)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(64, 22)
        Me.Codigo.TabIndex = 80
        Me.Codigo.Value = Nothing
        '
        'Grid_Articulos
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = True
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.LinesBindingSource
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Appearance = Appearance11
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridColumn7.Header.VisiblePosition = 3
        UltraGridColumn8.Header.VisiblePosition = 4
        UltraGridColumn9.Header.VisiblePosition = 5
        UltraGridColumn10.Header.VisiblePosition = 6
        UltraGridColumn11.Header.VisiblePosition = 7
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance6
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance3
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance7
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance4
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance9
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance32
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance33
        Me.LinesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.LinesGrid.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LinesGrid.Location = New System.Drawing.Point(6, 83)
        Me.LinesGrid.Name = "Grid_Articulos"
        Me.LinesGrid.Size = New System.Drawing.Size(845, 243)
        Me.LinesGrid.TabIndex = 79
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_Perfil_FastFood_Lineas_Perfil_FastFood_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'zbtn_borrar_todo
        '
        Me.ClearAllButton.Appearance = Appearance10
        Me.ClearAllButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearAllButton.ConHover = True
        Me.ClearAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ClearAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ClearAllButton.Image = Nothing
        Me.ClearAllButton.Location = New System.Drawing.Point(867, 206)
        Me.ClearAllButton.Name = "zbtn_borrar_todo"
        Me.ClearAllButton.PressedAppearance = Appearance10
        Me.ClearAllButton.Size = New System.Drawing.Size(55, 33)
        Me.ClearAllButton.TabIndex = 77
        Me.ClearAllButton.Text = "Todo"
        Me.ClearAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'zbtn_borrar_linea
        '
        Me.ClearLineButton.Appearance = Appearance12
        Me.ClearLineButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearLineButton.ConHover = True
        Me.ClearLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ClearLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ClearLineButton.Image = Nothing
        Me.ClearLineButton.Location = New System.Drawing.Point(867, 166)
        Me.ClearLineButton.Name = "zbtn_borrar_linea"
        Me.ClearLineButton.PressedAppearance = Appearance12
        Me.ClearLineButton.Size = New System.Drawing.Size(55, 33)
        Me.ClearLineButton.TabIndex = 76
        Me.ClearLineButton.Text = "Linea"
        Me.ClearLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'zbtn_Inicio
        '
        Me.FirstButton.Appearance = Appearance13
        Me.FirstButton.BackColor = System.Drawing.Color.Transparent
        Me.FirstButton.ConHover = True
        Me.FirstButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FirstButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.FirstButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FirstButton.Image = Nothing
        Me.FirstButton.Location = New System.Drawing.Point(867, 83)
        Me.FirstButton.Name = "zbtn_Inicio"
        Me.FirstButton.PressedAppearance = Appearance13
        Me.FirstButton.Size = New System.Drawing.Size(55, 33)
        Me.FirstButton.TabIndex = 75
        Me.FirstButton.Text = Nothing
        Me.FirstButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FirstButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'zbtn_Ultima
        '
        Me.LastButton.Appearance = Appearance14
        Me.LastButton.BackColor = System.Drawing.Color.Transparent
        Me.LastButton.ConHover = True
        Me.LastButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LastButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.LastButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.LastButton.Image = Nothing
        Me.LastButton.Location = New System.Drawing.Point(867, 291)
        Me.LastButton.Name = "zbtn_Ultima"
        Me.LastButton.PressedAppearance = Appearance14
        Me.LastButton.Size = New System.Drawing.Size(55, 33)
        Me.LastButton.TabIndex = 74
        Me.LastButton.Text = Nothing
        Me.LastButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LastButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'zbtn_Siguiente
        '
        Me.NextButton.Appearance = Appearance15
        Me.NextButton.BackColor = System.Drawing.Color.Transparent
        Me.NextButton.ConHover = True
        Me.NextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.NextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.NextButton.Image = Nothing
        Me.NextButton.Location = New System.Drawing.Point(867, 252)
        Me.NextButton.Name = "zbtn_Siguiente"
        Me.NextButton.PressedAppearance = Appearance15
        Me.NextButton.Size = New System.Drawing.Size(55, 33)
        Me.NextButton.TabIndex = 73
        Me.NextButton.Text = Nothing
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Avanzar
        '
        'zbtn_Anterior
        '
        Me.PreviousButton.Appearance = Appearance16
        Me.PreviousButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousButton.ConHover = True
        Me.PreviousButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.PreviousButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.PreviousButton.Image = Nothing
        Me.PreviousButton.Location = New System.Drawing.Point(867, 122)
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
        'FastFoodTabs
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Me.FastFoodTabs.ActiveTabAppearance = Appearance17
        Me.FastFoodTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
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
        Me.FastFoodTabs.Location = New System.Drawing.Point(7, 47)
        Me.FastFoodTabs.Name = "utb_fastfood"
        Me.FastFoodTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.FastFoodTabs.Size = New System.Drawing.Size(933, 362)
        Me.FastFoodTabs.TabIndex = 51
        UltraTab2.Key = "Datos_generales"
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Datos generales"
        Me.FastFoodTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2})
        Me.FastFoodTabs.TabStop = False
        Me.FastFoodTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(929, 336)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PlusContainer)
        Me.Panel1.Controls.Add(Me.DepartmentsButton)
        Me.Panel1.Controls.Add(Me.FamiliesButton)
        Me.Panel1.Controls.Add(Me.SearchByNameButton)
        Me.Panel1.Controls.Add(Me.IncludeFamilyButton)
        Me.Panel1.Controls.Add(Me.AddFamilyButton)
        Me.Panel1.Controls.Add(Me.RemoveFamilyButton)
        Me.Panel1.Controls.Add(Me.ClearFamilyButton)
        Me.Panel1.Controls.Add(Me.IncludeArticleButton)
        Me.Panel1.Controls.Add(Me.AddArticleButton)
        Me.Panel1.Controls.Add(Me.DeleteArticleButton)
        Me.Panel1.Controls.Add(Me.RemoveArticleButton)
        Me.Panel1.Controls.Add(Me.ArticlesGrid)
        Me.Panel1.Controls.Add(Me.DepartmentContainer)
        Me.Panel1.Controls.Add(Me.FamiliesGrid)
        Me.Panel1.Location = New System.Drawing.Point(8, 414)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(929, 284)
        Me.Panel1.TabIndex = 89
        '
        'zcont_plus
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
        Me.PlusContainer.Location = New System.Drawing.Point(260, 6)
        Me.PlusContainer.MargenHor = 5
        Me.PlusContainer.MargenVer = 5
        Me.PlusContainer.Multipagina = True
        Me.PlusContainer.Name = "zcont_plus"
        Me.PlusContainer.Pagina = 0
        Me.PlusContainer.PlusConSubtitulo = False
        Me.PlusContainer.SeparacionMinimaHor = 3
        Me.PlusContainer.SeparacionMinimaVer = 3
        Me.PlusContainer.Size = New System.Drawing.Size(664, 237)
        Me.PlusContainer.TabIndex = 0
        Me.PlusContainer.TabStop = False
        Me.PlusContainer.TamanyoBordePLUs = 1
        Me.PlusContainer.Text = "ZContenedorPLUs2"
        Me.PlusContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.PlusContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'btn_departamentos
        '
        Me.DepartmentsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentsButton.Location = New System.Drawing.Point(21, 247)
        Me.DepartmentsButton.Name = "btn_departamentos"
        Me.DepartmentsButton.Size = New System.Drawing.Size(240, 30)
        Me.DepartmentsButton.TabIndex = 54
        Me.DepartmentsButton.Text = "Departamentos"
        Me.DepartmentsButton.UseVisualStyleBackColor = True
        '
        'btn_familias
        '
        Me.FamiliesButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamiliesButton.Location = New System.Drawing.Point(348, 247)
        Me.FamiliesButton.Name = "btn_familias"
        Me.FamiliesButton.Size = New System.Drawing.Size(240, 30)
        Me.FamiliesButton.TabIndex = 55
        Me.FamiliesButton.Text = "Familias"
        Me.FamiliesButton.UseVisualStyleBackColor = True
        '
        'btn_buscar
        '
        Me.SearchByNameButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchByNameButton.Location = New System.Drawing.Point(669, 247)
        Me.SearchByNameButton.Name = "btn_buscar"
        Me.SearchByNameButton.Size = New System.Drawing.Size(240, 30)
        Me.SearchByNameButton.TabIndex = 56
        Me.SearchByNameButton.Text = "Buscar x Nombre"
        Me.SearchByNameButton.UseVisualStyleBackColor = True
        '
        'zbtn_if
        '
        Me.IncludeFamilyButton.Appearance = Appearance20
        Me.IncludeFamilyButton.BackColor = System.Drawing.Color.Transparent
        Me.IncludeFamilyButton.ConHover = True
        Me.IncludeFamilyButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.IncludeFamilyButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.IncludeFamilyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncludeFamilyButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.IncludeFamilyButton.Image = Nothing
        Me.IncludeFamilyButton.Location = New System.Drawing.Point(280, 7)
        Me.IncludeFamilyButton.Name = "zbtn_if"
        Me.IncludeFamilyButton.PressedAppearance = Appearance20
        Me.IncludeFamilyButton.Size = New System.Drawing.Size(35, 35)
        Me.IncludeFamilyButton.TabIndex = 79
        Me.IncludeFamilyButton.Text = Nothing
        Me.IncludeFamilyButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IncludeFamilyButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'zbtn_af
        '
        Me.AddFamilyButton.Appearance = Appearance21
        Me.AddFamilyButton.BackColor = System.Drawing.Color.Transparent
        Me.AddFamilyButton.ConHover = True
        Me.AddFamilyButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AddFamilyButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.AddFamilyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddFamilyButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.AddFamilyButton.Image = Nothing
        Me.AddFamilyButton.Location = New System.Drawing.Point(280, 48)
        Me.AddFamilyButton.Name = "zbtn_af"
        Me.AddFamilyButton.PressedAppearance = Appearance21
        Me.AddFamilyButton.Size = New System.Drawing.Size(35, 35)
        Me.AddFamilyButton.TabIndex = 80
        Me.AddFamilyButton.Text = Nothing
        Me.AddFamilyButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AddFamilyButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Retroceder
        '
        'zbtn_sf
        '
        Me.RemoveFamilyButton.Appearance = Appearance22
        Me.RemoveFamilyButton.BackColor = System.Drawing.Color.Transparent
        Me.RemoveFamilyButton.ConHover = True
        Me.RemoveFamilyButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RemoveFamilyButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.RemoveFamilyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveFamilyButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.RemoveFamilyButton.Image = Nothing
        Me.RemoveFamilyButton.Location = New System.Drawing.Point(280, 167)
        Me.RemoveFamilyButton.Name = "zbtn_sf"
        Me.RemoveFamilyButton.PressedAppearance = Appearance22
        Me.RemoveFamilyButton.Size = New System.Drawing.Size(35, 35)
        Me.RemoveFamilyButton.TabIndex = 85
        Me.RemoveFamilyButton.Text = Nothing
        Me.RemoveFamilyButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RemoveFamilyButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Avanzar
        '
        'zbtn_uf
        '
        Me.ClearFamilyButton.Appearance = Appearance23
        Me.ClearFamilyButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearFamilyButton.ConHover = True
        Me.ClearFamilyButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearFamilyButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ClearFamilyButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearFamilyButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ClearFamilyButton.Image = Nothing
        Me.ClearFamilyButton.Location = New System.Drawing.Point(280, 208)
        Me.ClearFamilyButton.Name = "zbtn_uf"
        Me.ClearFamilyButton.PressedAppearance = Appearance23
        Me.ClearFamilyButton.Size = New System.Drawing.Size(35, 35)
        Me.ClearFamilyButton.TabIndex = 86
        Me.ClearFamilyButton.Text = Nothing
        Me.ClearFamilyButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearFamilyButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'zbtn_ia
        '
        Me.IncludeArticleButton.Appearance = Appearance24
        Me.IncludeArticleButton.BackColor = System.Drawing.Color.Transparent
        Me.IncludeArticleButton.ConHover = True
        Me.IncludeArticleButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.IncludeArticleButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.IncludeArticleButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncludeArticleButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.IncludeArticleButton.Image = Nothing
        Me.IncludeArticleButton.Location = New System.Drawing.Point(883, 7)
        Me.IncludeArticleButton.Name = "zbtn_ia"
        Me.IncludeArticleButton.PressedAppearance = Appearance24
        Me.IncludeArticleButton.Size = New System.Drawing.Size(35, 35)
        Me.IncludeArticleButton.TabIndex = 81
        Me.IncludeArticleButton.Text = Nothing
        Me.IncludeArticleButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IncludeArticleButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'zbtn_aa
        '
        Me.AddArticleButton.Appearance = Appearance25
        Me.AddArticleButton.BackColor = System.Drawing.Color.Transparent
        Me.AddArticleButton.ConHover = True
        Me.AddArticleButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AddArticleButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.AddArticleButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddArticleButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.AddArticleButton.Image = Nothing
        Me.AddArticleButton.Location = New System.Drawing.Point(883, 48)
        Me.AddArticleButton.Name = "zbtn_aa"
        Me.AddArticleButton.PressedAppearance = Appearance25
        Me.AddArticleButton.Size = New System.Drawing.Size(35, 35)
        Me.AddArticleButton.TabIndex = 82
        Me.AddArticleButton.Text = Nothing
        Me.AddArticleButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AddArticleButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Retroceder
        '
        'zbtn_da
        '
        Me.DeleteArticleButton.Appearance = Appearance26
        Me.DeleteArticleButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteArticleButton.ConHover = True
        Me.DeleteArticleButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteArticleButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.DeleteArticleButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteArticleButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.DeleteArticleButton.Image = Nothing
        Me.DeleteArticleButton.Location = New System.Drawing.Point(883, 167)
        Me.DeleteArticleButton.Name = "zbtn_da"
        Me.DeleteArticleButton.PressedAppearance = Appearance26
        Me.DeleteArticleButton.Size = New System.Drawing.Size(35, 35)
        Me.DeleteArticleButton.TabIndex = 83
        Me.DeleteArticleButton.Text = Nothing
        Me.DeleteArticleButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteArticleButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Avanzar
        '
        'zbtn_ua
        '
        Me.RemoveArticleButton.Appearance = Appearance31
        Me.RemoveArticleButton.BackColor = System.Drawing.Color.Transparent
        Me.RemoveArticleButton.ConHover = True
        Me.RemoveArticleButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RemoveArticleButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.RemoveArticleButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveArticleButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.RemoveArticleButton.Image = Nothing
        Me.RemoveArticleButton.Location = New System.Drawing.Point(883, 208)
        Me.RemoveArticleButton.Name = "zbtn_ua"
        Me.RemoveArticleButton.PressedAppearance = Appearance31
        Me.RemoveArticleButton.Size = New System.Drawing.Size(35, 35)
        Me.RemoveArticleButton.TabIndex = 84
        Me.RemoveArticleButton.Text = Nothing
        Me.RemoveArticleButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RemoveArticleButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'ug_articulos
        '
        Me.ArticlesGrid.ArribaAbajo = False
        Me.ArticlesGrid.AsignarLayoutEdicion = False
        Me.ArticlesGrid.AsignarLayoutLectura = True
        Me.ArticlesGrid.BloquearEdicion = False
        Me.ArticlesGrid.DataSource = Me.CoDescBindingSource
        Me.ArticlesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn30.Header.VisiblePosition = 0
        UltraGridColumn31.Header.VisiblePosition = 1
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn30, UltraGridColumn31})
        Appearance34.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraGridBand5.Override.RowAppearance = Appearance34
        Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.ArticlesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance35.BackColor = System.Drawing.Color.Lavender
        Appearance35.BackColor2 = System.Drawing.Color.SlateGray
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance35.FontData.BoldAsString = "True"
        Appearance35.FontData.Name = "Arial"
        Appearance35.FontData.SizeInPoints = 9.0!
        Appearance35.ForeColor = System.Drawing.Color.Black
        Appearance35.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticlesGrid.DisplayLayout.Override.HeaderAppearance = Appearance35
        Me.ArticlesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance36.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ArticlesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance36
        Appearance37.BackColor = System.Drawing.Color.Lavender
        Appearance37.ForeColor = System.Drawing.Color.Black
        Me.ArticlesGrid.DisplayLayout.Override.RowAppearance = Appearance37
        Appearance38.BackColor = System.Drawing.Color.Lavender
        Me.ArticlesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance38
        Me.ArticlesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance39.BackColor = System.Drawing.Color.SlateGray
        Appearance39.FontData.BoldAsString = "True"
        Appearance39.FontData.Name = "Arial"
        Appearance39.FontData.SizeInPoints = 9.0!
        Appearance39.ForeColor = System.Drawing.Color.White
        Me.ArticlesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance39
        Me.ArticlesGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticlesGrid.Location = New System.Drawing.Point(330, 7)
        Me.ArticlesGrid.Name = "ug_articulos"
        Me.ArticlesGrid.Size = New System.Drawing.Size(547, 236)
        Me.ArticlesGrid.TabIndex = 76
        '
        'CoDescBindingSource
        '
        Me.CoDescBindingSource.DataMember = "DtCoDesc"
        Me.CoDescBindingSource.DataSource = Me.CoDescDataSet
        '
        'CoDescDataSet
        '
        Me.CoDescDataSet.DataSetName = "DsCoDesc"
        Me.CoDescDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'zcont_dep
        '
        Me.DepartmentContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DepartmentContainer.BorderColor = System.Drawing.Color.Black
        Me.DepartmentContainer.BorderRadius = 0
        Me.DepartmentContainer.BorderSize = 1
        Me.DepartmentContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.DepartmentContainer.ColorDegradadoPLUs = False
        Me.DepartmentContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.DepartmentContainer.ImagenPluHeight = 56
        Me.DepartmentContainer.ImagenPluWidth = 56
        Me.DepartmentContainer.Location = New System.Drawing.Point(6, 6)
        Me.DepartmentContainer.MargenHor = 5
        Me.DepartmentContainer.MargenVer = 5
        Me.DepartmentContainer.Multipagina = True
        Me.DepartmentContainer.Name = "zcont_dep"
        Me.DepartmentContainer.Pagina = 0
        Me.DepartmentContainer.PlusConSubtitulo = False
        Me.DepartmentContainer.SeparacionMinimaHor = 3
        Me.DepartmentContainer.SeparacionMinimaVer = 3
        Me.DepartmentContainer.Size = New System.Drawing.Size(248, 237)
        Me.DepartmentContainer.TabIndex = 0
        Me.DepartmentContainer.TabStop = False
        Me.DepartmentContainer.TamanyoBordePLUs = 1
        Me.DepartmentContainer.Text = "ZContenedorPLUs1"
        Me.DepartmentContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.DepartmentContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'ug_familias
        '
        Me.FamiliesGrid.ArribaAbajo = False
        Me.FamiliesGrid.AsignarLayoutEdicion = False
        Me.FamiliesGrid.AsignarLayoutLectura = False
        Me.FamiliesGrid.BloquearEdicion = False
        Me.FamiliesGrid.DataSource = Me.FamiliesBindingSource
        Appearance40.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.FamiliesGrid.DisplayLayout.Appearance = Appearance40
        UltraGridColumn33.Header.VisiblePosition = 0
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn35.Header.VisiblePosition = 2
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn33, UltraGridColumn34, UltraGridColumn35})
        Appearance41.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraGridBand6.Override.RowAppearance = Appearance41
        Me.FamiliesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.FamiliesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.FamiliesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance42.FontData.BoldAsString = "True"
        Me.FamiliesGrid.DisplayLayout.Override.HeaderAppearance = Appearance42
        Appearance43.BackColor = System.Drawing.Color.Maroon
        Appearance43.ForeColor = System.Drawing.Color.White
        Me.FamiliesGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance43
        Me.FamiliesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.FamiliesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.FamiliesGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.FamiliesGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamiliesGrid.Location = New System.Drawing.Point(6, 7)
        Me.FamiliesGrid.Name = "ug_familias"
        Me.FamiliesGrid.Size = New System.Drawing.Size(268, 236)
        Me.FamiliesGrid.TabIndex = 58
        '
        'FamiliesBindingSource
        '
        Me.FamiliesBindingSource.DataMember = "Familias"
        Me.FamiliesBindingSource.DataSource = Me.DsFamilias
        '
        'DsFamilias
        '
        Me.DsFamilias.DataSetName = "DsFamilias"
        Me.DsFamilias.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormPerfilFastFood
        '
        Me.ClientSize = New System.Drawing.Size(947, 704)
        Me.Name = "FormPerfilFastFood"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPerfilFastFood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FastFoodTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FastFoodTabs.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoDescBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoDescDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamiliesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamiliesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FastFoodTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ClearAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FirstButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LastButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousButton As CapaUtil.TellaNoBotonSinFoco
    Private WithEvents DescripcionLabel As System.Windows.Forms.Label
    Private WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents zbusca_codigo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DsPerfilFastFood As CapaDatos.DsPerfilFastFood
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PlusContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents DepartmentsButton As System.Windows.Forms.Button
    Friend WithEvents FamiliesButton As System.Windows.Forms.Button
    Friend WithEvents SearchByNameButton As System.Windows.Forms.Button
    Friend WithEvents IncludeFamilyButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AddFamilyButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RemoveFamilyButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearFamilyButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents IncludeArticleButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AddArticleButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteArticleButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RemoveArticleButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArticlesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DepartmentContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents FamiliesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents FamiliesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFamilias As CapaDatos_Stocks.DsFamilias
    Friend WithEvents CoDescDataSet As CapaDatosProcesos.DsCoDesc
    Friend WithEvents CoDescBindingSource As System.Windows.Forms.BindingSource

End Class
