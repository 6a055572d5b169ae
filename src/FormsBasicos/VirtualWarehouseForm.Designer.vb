<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VirtualWarehouseForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor_Inicial")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor_Aviso")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AvisarEnVentas")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.TerminalsGrid = New CapaUtil.TellaNoGrid()
        Me.TerminalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WarehousesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAlmacenes_Virtuales = New CapaDatos.DsAlmacenes_Virtuales()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ArticlesGrid = New CapaUtil.TellaNoGrid()
        Me.ArticlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClearAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearLineButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VariablesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpVariablesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveVariablesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AddVariablesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DepartmentPluContainer = New CapaUtil.zContenedorPLUs()
        Me.CalculatorKeypad = New CapaUtil.zCalculadora()
        Me.PluContainerPanel = New CapaUtil.zContenedorPLUs()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehousesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAlmacenes_Virtuales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(861, 633)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Label1)
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoBuscar)
        Me.UltraTabPageControl1.Controls.Add(Me.TerminalsGrid)
        Me.UltraTabPageControl1.Controls.Add(Me.Descripcion)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl1.Controls.Add(Me.LblCodigo)
        Me.UltraTabPageControl1.Controls.Add(Me.LblDescripcion)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(843, 254)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(86, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 15)
        Me.Label1.TabIndex = 411
        Me.Label1.Text = "Terminales que Descuentan"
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(221, 22)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 410
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'TerminalsGrid
        '
        Me.TerminalsGrid.ArribaAbajo = False
        Me.TerminalsGrid.AsignarLayoutEdicion = True
        Me.TerminalsGrid.AsignarLayoutLectura = False
        Me.TerminalsGrid.BloquearEdicion = False
        Me.TerminalsGrid.DataSource = Me.TerminalsBindingSource
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TerminalsGrid.DisplayLayout.Appearance = Appearance3
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.TerminalsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TerminalsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TerminalsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance8.ForeColor = System.Drawing.Color.Black
        Me.TerminalsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TerminalsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance5
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TerminalsGrid.DisplayLayout.Override.HeaderAppearance = Appearance7
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TerminalsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance4
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TerminalsGrid.DisplayLayout.Override.RowAppearance = Appearance2
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TerminalsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance1
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance6
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.TerminalsGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.TerminalsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalsGrid.Location = New System.Drawing.Point(89, 82)
        Me.TerminalsGrid.Name = "Grid_Terminales"
        Me.TerminalsGrid.Size = New System.Drawing.Size(655, 158)
        Me.TerminalsGrid.TabIndex = 409
        '
        'TerminalsBindingSource
        '
        Me.TerminalsBindingSource.DataMember = "FK_Almacenes_Virtuales_Terminales_Almacenes_Virtuales"
        Me.TerminalsBindingSource.DataSource = Me.WarehousesBindingSource
        '
        'WarehousesBindingSource
        '
        Me.WarehousesBindingSource.DataMember = "Almacenes_Virtuales"
        Me.WarehousesBindingSource.DataSource = Me.DsAlmacenes_Virtuales
        '
        'DsAlmacenes_Virtuales
        '
        Me.DsAlmacenes_Virtuales.DataSetName = "DsAlmacenes_Virtuales"
        Me.DsAlmacenes_Virtuales.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WarehousesBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(365, 22)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(379, 22)
        Me.Descripcion.TabIndex = 6
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WarehousesBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(157, 22)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(58, 22)
        Me.Codigo.TabIndex = 5
        Me.Codigo.Value = Nothing
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.BackColor = System.Drawing.Color.Transparent
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(86, 26)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 3
        Me.LblCodigo.Text = "Código"
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.BackColor = System.Drawing.Color.Transparent
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(275, 26)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 4
        Me.LblDescripcion.Text = "Descripción"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.ArticlesGrid)
        Me.UltraTabPageControl2.Controls.Add(Me.ClearAllButton)
        Me.UltraTabPageControl2.Controls.Add(Me.ClearLineButton)
        Me.UltraTabPageControl2.Controls.Add(Me.VariablesButton)
        Me.UltraTabPageControl2.Controls.Add(Me.UpVariablesButton)
        Me.UltraTabPageControl2.Controls.Add(Me.SaveVariablesButton)
        Me.UltraTabPageControl2.Controls.Add(Me.AddVariablesButton)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(843, 254)
        '
        'ArticlesGrid
        '
        Me.ArticlesGrid.ArribaAbajo = False
        Me.ArticlesGrid.AsignarLayoutEdicion = True
        Me.ArticlesGrid.AsignarLayoutLectura = False
        Me.ArticlesGrid.BloquearEdicion = False
        Me.ArticlesGrid.DataSource = Me.ArticlesBindingSource
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Appearance = Appearance11
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn5.Header.VisiblePosition = 1
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridColumn7.Header.VisiblePosition = 3
        UltraGridColumn8.Header.VisiblePosition = 4
        UltraGridColumn9.Header.VisiblePosition = 5
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ArticlesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ArticlesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.ArticlesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticlesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticlesGrid.DisplayLayout.Override.HeaderAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance17
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance20
        Me.ArticlesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.ArticlesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticlesGrid.Location = New System.Drawing.Point(16, 20)
        Me.ArticlesGrid.Name = "Grid_Articulos"
        Me.ArticlesGrid.Size = New System.Drawing.Size(765, 225)
        Me.ArticlesGrid.TabIndex = 417
        '
        'ArticlesBindingSource
        '
        Me.ArticlesBindingSource.DataMember = "FK_Almacenes_Virtuales_Articulos_Almacenes_Virtuales"
        Me.ArticlesBindingSource.DataSource = Me.WarehousesBindingSource
        '
        'ClearAllButton
        '
        Me.ClearAllButton.Appearance = Appearance21
        Me.ClearAllButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearAllButton.ConHover = True
        Me.ClearAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.ClearAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClearAllButton.Image = Nothing
        Me.ClearAllButton.Location = New System.Drawing.Point(787, 136)
        Me.ClearAllButton.Name = "zbtn_borrar_todo_variables"
        Me.ClearAllButton.PressedAppearance = Appearance21
        Me.ClearAllButton.Size = New System.Drawing.Size(50, 30)
        Me.ClearAllButton.TabIndex = 416
        Me.ClearAllButton.Text = "Todo"
        Me.ClearAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ClearLineButton
        '
        Me.ClearLineButton.Appearance = Appearance22
        Me.ClearLineButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearLineButton.ConHover = True
        Me.ClearLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.ClearLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClearLineButton.Image = Nothing
        Me.ClearLineButton.Location = New System.Drawing.Point(787, 102)
        Me.ClearLineButton.Name = "zbtn_borrar_linea_variables"
        Me.ClearLineButton.PressedAppearance = Appearance22
        Me.ClearLineButton.Size = New System.Drawing.Size(50, 30)
        Me.ClearLineButton.TabIndex = 415
        Me.ClearLineButton.Text = "Línea"
        Me.ClearLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'VariablesButton
        '
        Me.VariablesButton.Appearance = Appearance23
        Me.VariablesButton.BackColor = System.Drawing.Color.Transparent
        Me.VariablesButton.ConHover = True
        Me.VariablesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VariablesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.VariablesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VariablesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.VariablesButton.Image = Nothing
        Me.VariablesButton.Location = New System.Drawing.Point(787, 20)
        Me.VariablesButton.Name = "zbtn_ivariables"
        Me.VariablesButton.PressedAppearance = Appearance23
        Me.VariablesButton.Size = New System.Drawing.Size(50, 30)
        Me.VariablesButton.TabIndex = 414
        Me.VariablesButton.Text = Nothing
        Me.VariablesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VariablesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'UpVariablesButton
        '
        Me.UpVariablesButton.Appearance = Appearance24
        Me.UpVariablesButton.BackColor = System.Drawing.Color.Transparent
        Me.UpVariablesButton.ConHover = True
        Me.UpVariablesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpVariablesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.UpVariablesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpVariablesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.UpVariablesButton.Image = Nothing
        Me.UpVariablesButton.Location = New System.Drawing.Point(787, 215)
        Me.UpVariablesButton.Name = "zbtn_uvariables"
        Me.UpVariablesButton.PressedAppearance = Appearance24
        Me.UpVariablesButton.Size = New System.Drawing.Size(50, 30)
        Me.UpVariablesButton.TabIndex = 413
        Me.UpVariablesButton.Text = Nothing
        Me.UpVariablesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpVariablesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SaveVariablesButton
        '
        Me.SaveVariablesButton.Appearance = Appearance25
        Me.SaveVariablesButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveVariablesButton.ConHover = True
        Me.SaveVariablesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveVariablesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.SaveVariablesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveVariablesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SaveVariablesButton.Image = Nothing
        Me.SaveVariablesButton.Location = New System.Drawing.Point(787, 181)
        Me.SaveVariablesButton.Name = "zbtn_svariables"
        Me.SaveVariablesButton.PressedAppearance = Appearance25
        Me.SaveVariablesButton.Size = New System.Drawing.Size(50, 30)
        Me.SaveVariablesButton.TabIndex = 412
        Me.SaveVariablesButton.Text = Nothing
        Me.SaveVariablesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveVariablesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AddVariablesButton
        '
        Me.AddVariablesButton.Appearance = Appearance26
        Me.AddVariablesButton.BackColor = System.Drawing.Color.Transparent
        Me.AddVariablesButton.ConHover = True
        Me.AddVariablesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AddVariablesButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.AddVariablesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddVariablesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.AddVariablesButton.Image = Nothing
        Me.AddVariablesButton.Location = New System.Drawing.Point(787, 55)
        Me.AddVariablesButton.Name = "zbtn_avariables"
        Me.AddVariablesButton.PressedAppearance = Appearance26
        Me.AddVariablesButton.Size = New System.Drawing.Size(50, 30)
        Me.AddVariablesButton.TabIndex = 411
        Me.AddVariablesButton.Text = Nothing
        Me.AddVariablesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AddVariablesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TabControl
        '
        Appearance27.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance27
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance28.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance28.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance28.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance28.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.Appearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.White
        Appearance29.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance29.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance29.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance29.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance29.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.ClientAreaAppearance = Appearance29
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.TabControl.Location = New System.Drawing.Point(6, 45)
        Me.TabControl.Name = "UltraTabControl1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(847, 280)
        Me.TabControl.TabIndex = 31
        UltraTab1.Key = "Generales"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.Key = "Articulos"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Artículos"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(843, 254)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.DepartmentPluContainer)
        Me.Panel1.Controls.Add(Me.CalculatorKeypad)
        Me.Panel1.Controls.Add(Me.PluContainerPanel)
        Me.Panel1.Location = New System.Drawing.Point(6, 331)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(847, 293)
        Me.Panel1.TabIndex = 432
        '
        'DepartmentPluContainer
        '
        Me.DepartmentPluContainer.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DepartmentPluContainer.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.DepartmentPluContainer.Location = New System.Drawing.Point(7, 8)
        Me.DepartmentPluContainer.MargenHor = 3
        Me.DepartmentPluContainer.MargenVer = 3
        Me.DepartmentPluContainer.Margin = New System.Windows.Forms.Padding(2)
        Me.DepartmentPluContainer.Multipagina = False
        Me.DepartmentPluContainer.Name = "ContenedorDepartamentos"
        Me.DepartmentPluContainer.Pagina = 0
        Me.DepartmentPluContainer.PlusConSubtitulo = False
        Me.DepartmentPluContainer.SeparacionMinimaHor = 3
        Me.DepartmentPluContainer.SeparacionMinimaVer = 3
        Me.DepartmentPluContainer.Size = New System.Drawing.Size(225, 275)
        Me.DepartmentPluContainer.TabIndex = 0
        Me.DepartmentPluContainer.TabStop = False
        Me.DepartmentPluContainer.TamanyoBordePLUs = 1
        Me.DepartmentPluContainer.Text = "ZContenedorPLUs1"
        Me.DepartmentPluContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.Grafico
        Me.DepartmentPluContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'CalculatorKeypad
        '
        Me.CalculatorKeypad.AnguloGradienteTeclas = 40.0!
        Me.CalculatorKeypad.BackColor = System.Drawing.Color.White
        Me.CalculatorKeypad.BackColorInterior = System.Drawing.Color.White
        Me.CalculatorKeypad.BackColorPantalla = System.Drawing.Color.Black
        Me.CalculatorKeypad.BordeExternoTeclas = 3
        Me.CalculatorKeypad.BordeInternoTeclas = 2
        Me.CalculatorKeypad.BorderColor = System.Drawing.Color.Black
        Me.CalculatorKeypad.BorderRadius = 0
        Me.CalculatorKeypad.BorderSize = 1
        Me.CalculatorKeypad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CalculatorKeypad.CerosALaIzquierda = False
        Me.CalculatorKeypad.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.CalculatorKeypad.ColorTexto = System.Drawing.Color.Empty
        Me.CalculatorKeypad.EnabledTeclas = True
        Me.CalculatorKeypad.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.CalculatorKeypad.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.CalculatorKeypad.ForeColorPantalla = System.Drawing.Color.White
        Me.CalculatorKeypad.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.CalculatorKeypad.LabCal = ""
        Me.CalculatorKeypad.Location = New System.Drawing.Point(633, 8)
        Me.CalculatorKeypad.MargenDer = 3
        Me.CalculatorKeypad.MargenInf = 4
        Me.CalculatorKeypad.MargenIzq = 3
        Me.CalculatorKeypad.MargenSup = 3
        Me.CalculatorKeypad.Margin = New System.Windows.Forms.Padding(2)
        Me.CalculatorKeypad.Name = "Calculadora"
        Me.CalculatorKeypad.PantallaHeight = 25
        Me.CalculatorKeypad.PantallaVisible = True
        Me.CalculatorKeypad.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CalculatorKeypad.RadioTeclas = 4
        Me.CalculatorKeypad.SeparacionVerBtn = 0
        Me.CalculatorKeypad.SeparacionVerPant = 5
        Me.CalculatorKeypad.SeperacionHorBtn = 0
        Me.CalculatorKeypad.Size = New System.Drawing.Size(206, 276)
        Me.CalculatorKeypad.TabIndex = 0
        Me.CalculatorKeypad.TabStop = False
        Me.CalculatorKeypad.TamanyoSombraTeclas = 2
        '
        'PluContainerPanel
        '
        Me.PluContainerPanel.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PluContainerPanel.BorderColor = System.Drawing.Color.Black
        Me.PluContainerPanel.BorderRadius = 0
        Me.PluContainerPanel.BorderSize = 1
        Me.PluContainerPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PluContainerPanel.ColorBordePLUs = System.Drawing.Color.Black
        Me.PluContainerPanel.ColorDegradadoPLUs = False
        Me.PluContainerPanel.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.PluContainerPanel.ImagenPluHeight = 60
        Me.PluContainerPanel.ImagenPluWidth = 60
        Me.PluContainerPanel.Location = New System.Drawing.Point(241, 8)
        Me.PluContainerPanel.MargenHor = 5
        Me.PluContainerPanel.MargenVer = 5
        Me.PluContainerPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.PluContainerPanel.Multipagina = False
        Me.PluContainerPanel.Name = "ContenedorPLUs"
        Me.PluContainerPanel.Pagina = 0
        Me.PluContainerPanel.PlusConSubtitulo = False
        Me.PluContainerPanel.SeparacionMinimaHor = 3
        Me.PluContainerPanel.SeparacionMinimaVer = 3
        Me.PluContainerPanel.Size = New System.Drawing.Size(388, 275)
        Me.PluContainerPanel.TabIndex = 0
        Me.PluContainerPanel.TabStop = False
        Me.PluContainerPanel.TamanyoBordePLUs = 1
        Me.PluContainerPanel.Text = "ZContenedorPLUs1"
        Me.PluContainerPanel.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.Grafico
        Me.PluContainerPanel.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        'FormAlmacenes_Virtuales
        '
        Me.ClientSize = New System.Drawing.Size(861, 633)
        Me.Name = "FormAlmacenes_Virtuales"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehousesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAlmacenes_Virtuales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents DepartmentPluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents CalculatorKeypad As CapaUtil.zCalculadora
    Friend WithEvents PluContainerPanel As CapaUtil.zContenedorPLUs
    Friend WithEvents TerminalsBindingSource As BindingSource
    Friend WithEvents WarehousesBindingSource As BindingSource
    Friend WithEvents DsAlmacenes_Virtuales As CapaDatos.DsAlmacenes_Virtuales
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblCodigo As Label
    Friend WithEvents LblDescripcion As Label
    Friend WithEvents TerminalsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Label1 As Label
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ArticlesBindingSource As BindingSource
    Friend WithEvents ClearAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VariablesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpVariablesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SaveVariablesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AddVariablesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArticlesGrid As CapaUtil.TellaNoGrid
End Class
