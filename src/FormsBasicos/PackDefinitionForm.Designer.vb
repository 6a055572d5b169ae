Partial Public Class PackDefinitionForm
    Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Grupo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Departamento")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Articulo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Elementos_Minimos")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Elementos_Maximos")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Precio")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Grupo")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Departamento")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Articulo")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Elementos_Minimos")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Elementos_Maximos")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Precio")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Grupo")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Departamento")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Articulo")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Elementos_Minimos")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Elementos_Maximos")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Precio")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Grupo")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Departamento")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Articulo")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Elementos_Minimos")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Elementos_Maximos")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Precio")
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook4 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Grupo")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Departamento")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Articulo")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Elementos_Minimos")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Elementos_Maximos")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Precio")
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook5 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Grupo")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Departamento")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Articulo")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Elementos_Minimos")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Elementos_Maximos")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Precio")
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook6 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Aplicar_MinMax_PLU_EnVending = New CapaUtil.TellaNoEditorCheck
        Me.GroupsBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DsDefinicionPacks = New CapaDatos.DsDefinicionPacks
        Me.Tipo_Precio = New CapaUtil.TellaNoEditorNumerico
        Me.PrecioFijo_SumasPrecio = New CapaUtil.TellaNoEditorOption
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.DescripcionLabel = New System.Windows.Forms.Label
        Me.CodigoLabel = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Obligatorio_Entrar_Un_ElementoGrupo1 = New CapaUtil.TellaNoEditorCheck
        Me.Nombre_Grupo1 = New CapaUtil.TellaNoEditorTexto
        Me.Label1 = New System.Windows.Forms.Label
        Me.Elementos_Grupo1 = New CapaUtil.TellaNoEditorNumerico
        Me.ButtonNoFocus19 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus1 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus2 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus3 = New CapaUtil.TellaNoBotonSinFoco
        Me.cmdLineaSuperior1 = New CapaUtil.TellaNoBotonSinFoco
        Me.Grid1 = New CapaUtil.TellaNoGrid
        Me.PacksBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.InfoLabel1 = New System.Windows.Forms.Label
        Me.PackTabPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Obligatorio_Entrar_Un_ElementoGrupo2 = New CapaUtil.TellaNoEditorCheck
        Me.Nombre_Grupo2 = New CapaUtil.TellaNoEditorTexto
        Me.Label2 = New System.Windows.Forms.Label
        Me.Elementos_Grupo2 = New CapaUtil.TellaNoEditorNumerico
        Me.ButtonNoFocus20 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus4 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus5 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus6 = New CapaUtil.TellaNoBotonSinFoco
        Me.cmdLineaSuperior2 = New CapaUtil.TellaNoBotonSinFoco
        Me.Grid2 = New CapaUtil.TellaNoGrid
        Me.InfoLabel2 = New System.Windows.Forms.Label
        Me.PackTabPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Obligatorio_Entrar_Un_ElementoGrupo3 = New CapaUtil.TellaNoEditorCheck
        Me.Nombre_Grupo3 = New CapaUtil.TellaNoEditorTexto
        Me.Label3 = New System.Windows.Forms.Label
        Me.Elementos_Grupo3 = New CapaUtil.TellaNoEditorNumerico
        Me.ButtonNoFocus21 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus7 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus8 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus9 = New CapaUtil.TellaNoBotonSinFoco
        Me.cmdLineaSuperior3 = New CapaUtil.TellaNoBotonSinFoco
        Me.Grid3 = New CapaUtil.TellaNoGrid
        Me.InfoLabel3 = New System.Windows.Forms.Label
        Me.PackTabPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Obligatorio_Entrar_Un_ElementoGrupo4 = New CapaUtil.TellaNoEditorCheck
        Me.Nombre_Grupo4 = New CapaUtil.TellaNoEditorTexto
        Me.Label4 = New System.Windows.Forms.Label
        Me.Elementos_Grupo4 = New CapaUtil.TellaNoEditorNumerico
        Me.ButtonNoFocus22 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus10 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus11 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus12 = New CapaUtil.TellaNoBotonSinFoco
        Me.cmdLineaSuperior4 = New CapaUtil.TellaNoBotonSinFoco
        Me.Grid4 = New CapaUtil.TellaNoGrid
        Me.CodGrupo4Label = New System.Windows.Forms.Label
        Me.PackTabPage4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PrimaryEditorCheck = New CapaUtil.TellaNoEditorCheck
        Me.Label5 = New System.Windows.Forms.Label
        Me.Nombre_Grupo5 = New CapaUtil.TellaNoEditorTexto
        Me.Elementos_Grupo5 = New CapaUtil.TellaNoEditorNumerico
        Me.ButtonNoFocus23 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus13 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus14 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus15 = New CapaUtil.TellaNoBotonSinFoco
        Me.cmdLineaSuperior5 = New CapaUtil.TellaNoBotonSinFoco
        Me.Grid5 = New CapaUtil.TellaNoGrid
        Me.CodGrupo5Label = New System.Windows.Forms.Label
        Me.PackTabPage5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Obligatorio_Entrar_Un_ElementoGrupo6 = New CapaUtil.TellaNoEditorCheck
        Me.Nombre_Grupo6 = New CapaUtil.TellaNoEditorTexto
        Me.Label6 = New System.Windows.Forms.Label
        Me.Elementos_Grupo6 = New CapaUtil.TellaNoEditorNumerico
        Me.ButtonNoFocus24 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus16 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus17 = New CapaUtil.TellaNoBotonSinFoco
        Me.ButtonNoFocus18 = New CapaUtil.TellaNoBotonSinFoco
        Me.cmdLineaSuperior6 = New CapaUtil.TellaNoBotonSinFoco
        Me.Grid6 = New CapaUtil.TellaNoGrid
        Me.InfoLabel4 = New System.Windows.Forms.Label
        Me.MainTab = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PluContainer1 = New CapaUtil.zContenedorPLUs
        Me.PluContainer2 = New CapaUtil.zContenedorPLUs
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ActionButton1 = New System.Windows.Forms.Button
        Me.ActionButton2 = New System.Windows.Forms.Button
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.GroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDefinicionPacks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrecioFijo_SumasPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.Nombre_Grupo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Elementos_Grupo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PacksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PackTabPage1.SuspendLayout()
        CType(Me.Nombre_Grupo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Elementos_Grupo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PackTabPage2.SuspendLayout()
        CType(Me.Nombre_Grupo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Elementos_Grupo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PackTabPage3.SuspendLayout()
        CType(Me.Nombre_Grupo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Elementos_Grupo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PackTabPage4.SuspendLayout()
        CType(Me.Nombre_Grupo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Elementos_Grupo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PackTabPage5.SuspendLayout()
        CType(Me.Nombre_Grupo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Elementos_Grupo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTab.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.MainTab)
        Me.PanelPpal.Size = New System.Drawing.Size(870, 691)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTab, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Aplicar_MinMax_PLU_EnVending)
        Me.UltraTabPageControl1.Controls.Add(Me.Tipo_Precio)
        Me.UltraTabPageControl1.Controls.Add(Me.PrecioFijo_SumasPrecio)
        Me.UltraTabPageControl1.Controls.Add(Me.Descripcion)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoBuscar)
        Me.UltraTabPageControl1.Controls.Add(Me.DescripcionLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoLabel)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(852, 276)
        '
        'Aplicar_MinMax_PLU_EnVending
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Aplicar_MinMax_PLU_EnVending.Appearance = Appearance1
        Me.Aplicar_MinMax_PLU_EnVending.BackColor = System.Drawing.Color.Transparent
        Me.Aplicar_MinMax_PLU_EnVending.BitAsociado = 0
        Me.Aplicar_MinMax_PLU_EnVending.BloquearEdicion = False
        Me.Aplicar_MinMax_PLU_EnVending.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Aplicar_MinMax_PLU_EnVending.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.GroupsBindingSource, "Aplicar_MinMax_PLU_EnVending", True))
        Me.Aplicar_MinMax_PLU_EnVending.Location = New System.Drawing.Point(284, 161)
        Me.Aplicar_MinMax_PLU_EnVending.Name = "Aplicar_MinMax_PLU_EnVending"
        Me.Aplicar_MinMax_PLU_EnVending.Size = New System.Drawing.Size(357, 24)
        Me.Aplicar_MinMax_PLU_EnVending.TabIndex = 422
        Me.Aplicar_MinMax_PLU_EnVending.Text = "Aplicar Max de Artículos/Departamentos en Vending"
        '
        'GroupsBindingSource
        '
        Me.GroupsBindingSource.DataMember = "DefinicionPacks"
        Me.GroupsBindingSource.DataSource = Me.DsDefinicionPacks
        '
        'DsDefinicionPacks
        '
        Me.DsDefinicionPacks.DataSetName = "DsDefinicionPacks"
        Me.DsDefinicionPacks.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tipo_Precio
        '
        Me.Tipo_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Tipo_Precio", True))
        Me.Tipo_Precio.Location = New System.Drawing.Point(204, 163)
        Me.Tipo_Precio.Name = "Tipo_Precio"
        Me.Tipo_Precio.Size = New System.Drawing.Size(46, 22)
        Me.Tipo_Precio.TabIndex = 86
        Me.Tipo_Precio.Value = Nothing
        '
        'PrecioFijo_SumasPrecio
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.PrecioFijo_SumasPrecio.Appearance = Appearance2
        Me.PrecioFijo_SumasPrecio.BackColor = System.Drawing.Color.Transparent
        Me.PrecioFijo_SumasPrecio.BloquearEdicion = False
        Me.PrecioFijo_SumasPrecio.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.PrecioFijo_SumasPrecio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "PrecioFijo_SumasPrecio", True))
        Me.PrecioFijo_SumasPrecio.ItemAppearance = Appearance3
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Precio Fijo"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Sumar Precio 1-5"
        Me.PrecioFijo_SumasPrecio.Items.Add(ValueListItem1)
        Me.PrecioFijo_SumasPrecio.Items.Add(ValueListItem2)
        Me.PrecioFijo_SumasPrecio.ItemSpacingHorizontal = 2
        Me.PrecioFijo_SumasPrecio.ItemSpacingVertical = 2
        Me.PrecioFijo_SumasPrecio.Location = New System.Drawing.Point(53, 149)
        Me.PrecioFijo_SumasPrecio.Name = "PrecioFijo_SumasPrecio"
        Me.PrecioFijo_SumasPrecio.Size = New System.Drawing.Size(146, 36)
        Me.PrecioFijo_SumasPrecio.TabIndex = 85
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(161, 90)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(480, 22)
        Me.Descripcion.TabIndex = 84
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(161, 55)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 83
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(267, 55)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 82
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(50, 94)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 32
        Me.DescripcionLabel.Text = "Descripción"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(50, 59)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 30
        Me.CodigoLabel.Text = "Código"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.Obligatorio_Entrar_Un_ElementoGrupo1)
        Me.UltraTabPageControl2.Controls.Add(Me.Nombre_Grupo1)
        Me.UltraTabPageControl2.Controls.Add(Me.Label1)
        Me.UltraTabPageControl2.Controls.Add(Me.Elementos_Grupo1)
        Me.UltraTabPageControl2.Controls.Add(Me.ButtonNoFocus19)
        Me.UltraTabPageControl2.Controls.Add(Me.ButtonNoFocus1)
        Me.UltraTabPageControl2.Controls.Add(Me.ButtonNoFocus2)
        Me.UltraTabPageControl2.Controls.Add(Me.ButtonNoFocus3)
        Me.UltraTabPageControl2.Controls.Add(Me.cmdLineaSuperior1)
        Me.UltraTabPageControl2.Controls.Add(Me.Grid1)
        Me.UltraTabPageControl2.Controls.Add(Me.InfoLabel1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(852, 276)
        '
        'Obligatorio_Entrar_Un_ElementoGrupo1
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Obligatorio_Entrar_Un_ElementoGrupo1.Appearance = Appearance4
        Me.Obligatorio_Entrar_Un_ElementoGrupo1.BackColor = System.Drawing.Color.Transparent
        Me.Obligatorio_Entrar_Un_ElementoGrupo1.BitAsociado = 0
        Me.Obligatorio_Entrar_Un_ElementoGrupo1.BloquearEdicion = False
        Me.Obligatorio_Entrar_Un_ElementoGrupo1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Obligatorio_Entrar_Un_ElementoGrupo1.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.GroupsBindingSource, "ObligatoriedadUnElem_Grupo1", True))
        Me.Obligatorio_Entrar_Un_ElementoGrupo1.Location = New System.Drawing.Point(24, 185)
        Me.Obligatorio_Entrar_Un_ElementoGrupo1.Name = "Obligatorio_Entrar_Un_ElementoGrupo1"
        Me.Obligatorio_Entrar_Un_ElementoGrupo1.Size = New System.Drawing.Size(100, 55)
        Me.Obligatorio_Entrar_Un_ElementoGrupo1.TabIndex = 421
        Me.Obligatorio_Entrar_Un_ElementoGrupo1.Text = "Obligatorio mínimo un elemento"
        '
        'Nombre_Grupo1
        '
        Me.Nombre_Grupo1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Nombre_Grupo1", True))
        Me.Nombre_Grupo1.Location = New System.Drawing.Point(24, 66)
        Me.Nombre_Grupo1.Name = "Nombre_Grupo1"
        Me.Nombre_Grupo1.Size = New System.Drawing.Size(100, 22)
        Me.Nombre_Grupo1.TabIndex = 420
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 15)
        Me.Label1.TabIndex = 419
        Me.Label1.Text = "Nombre Grupo"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Elementos_Grupo1
        '
        Me.Elementos_Grupo1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Elementos_Grupo1", True))
        Me.Elementos_Grupo1.Location = New System.Drawing.Point(24, 146)
        Me.Elementos_Grupo1.Name = "Elementos_Grupo1"
        Me.Elementos_Grupo1.Size = New System.Drawing.Size(100, 22)
        Me.Elementos_Grupo1.TabIndex = 418
        Me.Elementos_Grupo1.Value = Nothing
        '
        'ButtonNoFocus19
        '
        Me.ButtonNoFocus19.Appearance = Appearance5
        Me.ButtonNoFocus19.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus19.ConHover = True
        Me.ButtonNoFocus19.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus19.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus19.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonNoFocus19.Image = Nothing
        Me.ButtonNoFocus19.Location = New System.Drawing.Point(794, 116)
        Me.ButtonNoFocus19.Name = "cmdLineaBorrar1"
        Me.ButtonNoFocus19.PressedAppearance = Appearance5
        Me.ButtonNoFocus19.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus19.TabIndex = 417
        Me.ButtonNoFocus19.Text = "x"
        Me.ButtonNoFocus19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus19.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonNoFocus1
        '
        Me.ButtonNoFocus1.Appearance = Appearance6
        Me.ButtonNoFocus1.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus1.ConHover = True
        Me.ButtonNoFocus1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus1.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus1.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.ButtonNoFocus1.Image = Nothing
        Me.ButtonNoFocus1.Location = New System.Drawing.Point(794, 60)
        Me.ButtonNoFocus1.Name = "cmdLineaArriba1"
        Me.ButtonNoFocus1.PressedAppearance = Appearance6
        Me.ButtonNoFocus1.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus1.TabIndex = 415
        Me.ButtonNoFocus1.Text = Nothing
        Me.ButtonNoFocus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus1.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'ButtonNoFocus2
        '
        Me.ButtonNoFocus2.Appearance = Appearance7
        Me.ButtonNoFocus2.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus2.ConHover = True
        Me.ButtonNoFocus2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus2.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus2.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.ButtonNoFocus2.Image = Nothing
        Me.ButtonNoFocus2.Location = New System.Drawing.Point(794, 177)
        Me.ButtonNoFocus2.Name = "cmdLineaAbajo1"
        Me.ButtonNoFocus2.PressedAppearance = Appearance7
        Me.ButtonNoFocus2.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus2.TabIndex = 414
        Me.ButtonNoFocus2.Text = Nothing
        Me.ButtonNoFocus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus2.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ButtonNoFocus3
        '
        Me.ButtonNoFocus3.Appearance = Appearance8
        Me.ButtonNoFocus3.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus3.ConHover = True
        Me.ButtonNoFocus3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus3.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus3.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.ButtonNoFocus3.Image = Nothing
        Me.ButtonNoFocus3.Location = New System.Drawing.Point(794, 223)
        Me.ButtonNoFocus3.Name = "cmdLineaInferior1"
        Me.ButtonNoFocus3.PressedAppearance = Appearance8
        Me.ButtonNoFocus3.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus3.TabIndex = 413
        Me.ButtonNoFocus3.Text = Nothing
        Me.ButtonNoFocus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus3.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'cmdLineaSuperior1
        '
        Me.cmdLineaSuperior1.Appearance = Appearance9
        Me.cmdLineaSuperior1.BackColor = System.Drawing.Color.Transparent
        Me.cmdLineaSuperior1.ConHover = True
        Me.cmdLineaSuperior1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdLineaSuperior1.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.cmdLineaSuperior1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLineaSuperior1.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.cmdLineaSuperior1.Image = Nothing
        Me.cmdLineaSuperior1.Location = New System.Drawing.Point(794, 14)
        Me.cmdLineaSuperior1.Name = "cmdLineaSuperior1"
        Me.cmdLineaSuperior1.PressedAppearance = Appearance9
        Me.cmdLineaSuperior1.Size = New System.Drawing.Size(50, 40)
        Me.cmdLineaSuperior1.TabIndex = 412
        Me.cmdLineaSuperior1.Text = Nothing
        Me.cmdLineaSuperior1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdLineaSuperior1.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Grid1
        '
        Me.Grid1.ArribaAbajo = False
        Me.Grid1.AsignarLayoutEdicion = True
        Me.Grid1.AsignarLayoutLectura = False
        Me.Grid1.BloquearEdicion = False
        Me.Grid1.DataSource = Me.PacksBindingSource
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid1.DisplayLayout.Appearance = Appearance10
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid1.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.Grid1.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid1.DisplayLayout.Override.FixedRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid1.DisplayLayout.Override.HeaderAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid1.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid1.DisplayLayout.Override.RowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid1.DisplayLayout.Override.RowSelectorAppearance = Appearance16
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook1.Appearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance19
        Me.Grid1.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid1.Location = New System.Drawing.Point(148, 10)
        Me.Grid1.Name = "UG1"
        Me.Grid1.Size = New System.Drawing.Size(640, 259)
        Me.Grid1.TabIndex = 408
        '
        'PacksBindingSource
        '
        Me.PacksBindingSource.DataMember = "FK_DefinicionPacks_Lineas_DefinicionPacks"
        Me.PacksBindingSource.DataSource = Me.GroupsBindingSource
        '
        'InfoLabel1
        '
        Me.InfoLabel1.BackColor = System.Drawing.Color.Transparent
        Me.InfoLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel1.Location = New System.Drawing.Point(24, 111)
        Me.InfoLabel1.Name = "CodGrupo1Label"
        Me.InfoLabel1.Size = New System.Drawing.Size(100, 32)
        Me.InfoLabel1.TabIndex = 38
        Me.InfoLabel1.Text = "Elementos a Seleccionar"
        Me.InfoLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PackTabPage1
        '
        Me.PackTabPage1.Controls.Add(Me.Obligatorio_Entrar_Un_ElementoGrupo2)
        Me.PackTabPage1.Controls.Add(Me.Nombre_Grupo2)
        Me.PackTabPage1.Controls.Add(Me.Label2)
        Me.PackTabPage1.Controls.Add(Me.Elementos_Grupo2)
        Me.PackTabPage1.Controls.Add(Me.ButtonNoFocus20)
        Me.PackTabPage1.Controls.Add(Me.ButtonNoFocus4)
        Me.PackTabPage1.Controls.Add(Me.ButtonNoFocus5)
        Me.PackTabPage1.Controls.Add(Me.ButtonNoFocus6)
        Me.PackTabPage1.Controls.Add(Me.cmdLineaSuperior2)
        Me.PackTabPage1.Controls.Add(Me.Grid2)
        Me.PackTabPage1.Controls.Add(Me.InfoLabel2)
        Me.PackTabPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.PackTabPage1.Name = "UltraTabPageControl3"
        Me.PackTabPage1.Size = New System.Drawing.Size(852, 276)
        '
        'Obligatorio_Entrar_Un_ElementoGrupo2
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 9.0!
        Me.Obligatorio_Entrar_Un_ElementoGrupo2.Appearance = Appearance20
        Me.Obligatorio_Entrar_Un_ElementoGrupo2.BackColor = System.Drawing.Color.Transparent
        Me.Obligatorio_Entrar_Un_ElementoGrupo2.BitAsociado = 0
        Me.Obligatorio_Entrar_Un_ElementoGrupo2.BloquearEdicion = False
        Me.Obligatorio_Entrar_Un_ElementoGrupo2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Obligatorio_Entrar_Un_ElementoGrupo2.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.GroupsBindingSource, "ObligatoriedadUnElem_Grupo2", True))
        Me.Obligatorio_Entrar_Un_ElementoGrupo2.Location = New System.Drawing.Point(24, 185)
        Me.Obligatorio_Entrar_Un_ElementoGrupo2.Name = "Obligatorio_Entrar_Un_ElementoGrupo2"
        Me.Obligatorio_Entrar_Un_ElementoGrupo2.Size = New System.Drawing.Size(100, 55)
        Me.Obligatorio_Entrar_Un_ElementoGrupo2.TabIndex = 425
        Me.Obligatorio_Entrar_Un_ElementoGrupo2.Text = "Obligatorio mínimo un elemento"
        '
        'Nombre_Grupo2
        '
        Me.Nombre_Grupo2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Nombre_Grupo2", True))
        Me.Nombre_Grupo2.Location = New System.Drawing.Point(24, 66)
        Me.Nombre_Grupo2.Name = "Nombre_Grupo2"
        Me.Nombre_Grupo2.Size = New System.Drawing.Size(100, 22)
        Me.Nombre_Grupo2.TabIndex = 424
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 15)
        Me.Label2.TabIndex = 423
        Me.Label2.Text = "Nombre Grupo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Elementos_Grupo2
        '
        Me.Elementos_Grupo2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Elementos_Grupo2", True))
        Me.Elementos_Grupo2.Location = New System.Drawing.Point(24, 146)
        Me.Elementos_Grupo2.Name = "Elementos_Grupo2"
        Me.Elementos_Grupo2.Size = New System.Drawing.Size(100, 22)
        Me.Elementos_Grupo2.TabIndex = 422
        Me.Elementos_Grupo2.Value = Nothing
        '
        'ButtonNoFocus20
        '
        Me.ButtonNoFocus20.Appearance = Appearance21
        Me.ButtonNoFocus20.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus20.ConHover = True
        Me.ButtonNoFocus20.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus20.Enabled = False
        Me.ButtonNoFocus20.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus20.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonNoFocus20.Image = Nothing
        Me.ButtonNoFocus20.Location = New System.Drawing.Point(794, 116)
        Me.ButtonNoFocus20.Name = "cmdLineaBorrar2"
        Me.ButtonNoFocus20.PressedAppearance = Appearance21
        Me.ButtonNoFocus20.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus20.TabIndex = 421
        Me.ButtonNoFocus20.Text = "x"
        Me.ButtonNoFocus20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus20.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonNoFocus4
        '
        Me.ButtonNoFocus4.Appearance = Appearance22
        Me.ButtonNoFocus4.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus4.ConHover = True
        Me.ButtonNoFocus4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus4.Enabled = False
        Me.ButtonNoFocus4.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus4.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.ButtonNoFocus4.Image = Nothing
        Me.ButtonNoFocus4.Location = New System.Drawing.Point(794, 60)
        Me.ButtonNoFocus4.Name = "cmdLineaArriba2"
        Me.ButtonNoFocus4.PressedAppearance = Appearance22
        Me.ButtonNoFocus4.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus4.TabIndex = 419
        Me.ButtonNoFocus4.Text = Nothing
        Me.ButtonNoFocus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus4.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'ButtonNoFocus5
        '
        Me.ButtonNoFocus5.Appearance = Appearance23
        Me.ButtonNoFocus5.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus5.ConHover = True
        Me.ButtonNoFocus5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus5.Enabled = False
        Me.ButtonNoFocus5.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus5.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.ButtonNoFocus5.Image = Nothing
        Me.ButtonNoFocus5.Location = New System.Drawing.Point(794, 177)
        Me.ButtonNoFocus5.Name = "cmdLineaAbajo2"
        Me.ButtonNoFocus5.PressedAppearance = Appearance23
        Me.ButtonNoFocus5.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus5.TabIndex = 418
        Me.ButtonNoFocus5.Text = Nothing
        Me.ButtonNoFocus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus5.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ButtonNoFocus6
        '
        Me.ButtonNoFocus6.Appearance = Appearance24
        Me.ButtonNoFocus6.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus6.ConHover = True
        Me.ButtonNoFocus6.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus6.Enabled = False
        Me.ButtonNoFocus6.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus6.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.ButtonNoFocus6.Image = Nothing
        Me.ButtonNoFocus6.Location = New System.Drawing.Point(794, 223)
        Me.ButtonNoFocus6.Name = "cmdLineaInferior2"
        Me.ButtonNoFocus6.PressedAppearance = Appearance24
        Me.ButtonNoFocus6.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus6.TabIndex = 417
        Me.ButtonNoFocus6.Text = Nothing
        Me.ButtonNoFocus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus6.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'cmdLineaSuperior2
        '
        Me.cmdLineaSuperior2.Appearance = Appearance25
        Me.cmdLineaSuperior2.BackColor = System.Drawing.Color.Transparent
        Me.cmdLineaSuperior2.ConHover = True
        Me.cmdLineaSuperior2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdLineaSuperior2.Enabled = False
        Me.cmdLineaSuperior2.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.cmdLineaSuperior2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLineaSuperior2.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.cmdLineaSuperior2.Image = Nothing
        Me.cmdLineaSuperior2.Location = New System.Drawing.Point(794, 14)
        Me.cmdLineaSuperior2.Name = "cmdLineaSuperior2"
        Me.cmdLineaSuperior2.PressedAppearance = Appearance25
        Me.cmdLineaSuperior2.Size = New System.Drawing.Size(50, 40)
        Me.cmdLineaSuperior2.TabIndex = 416
        Me.cmdLineaSuperior2.Text = Nothing
        Me.cmdLineaSuperior2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdLineaSuperior2.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Grid2
        '
        Me.Grid2.ArribaAbajo = False
        Me.Grid2.AsignarLayoutEdicion = True
        Me.Grid2.AsignarLayoutLectura = False
        Me.Grid2.BloquearEdicion = False
        Me.Grid2.DataSource = Me.PacksBindingSource
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid2.DisplayLayout.Appearance = Appearance26
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn12.Header.VisiblePosition = 2
        UltraGridColumn13.Header.VisiblePosition = 3
        UltraGridColumn14.Header.VisiblePosition = 4
        UltraGridColumn15.Header.VisiblePosition = 5
        UltraGridColumn16.Header.VisiblePosition = 6
        UltraGridColumn17.Header.VisiblePosition = 7
        UltraGridColumn18.Header.VisiblePosition = 8
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18})
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Grid2.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid2.DisplayLayout.MaxRowScrollRegions = 1
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance27.ForeColor = System.Drawing.Color.Black
        Me.Grid2.DisplayLayout.Override.ActiveRowAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid2.DisplayLayout.Override.FixedRowAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.White
        Appearance29.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance29.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid2.DisplayLayout.Override.HeaderAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid2.DisplayLayout.Override.RowAlternateAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid2.DisplayLayout.Override.RowAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid2.DisplayLayout.Override.RowSelectorAppearance = Appearance32
        Appearance33.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook2.Appearance = Appearance33
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance35
        Me.Grid2.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.Grid2.Location = New System.Drawing.Point(148, 10)
        Me.Grid2.Name = "UG2"
        Me.Grid2.Size = New System.Drawing.Size(640, 259)
        Me.Grid2.TabIndex = 411
        '
        'InfoLabel2
        '
        Me.InfoLabel2.BackColor = System.Drawing.Color.Transparent
        Me.InfoLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel2.Location = New System.Drawing.Point(24, 111)
        Me.InfoLabel2.Name = "CodGrupo2Label"
        Me.InfoLabel2.Size = New System.Drawing.Size(100, 32)
        Me.InfoLabel2.TabIndex = 42
        Me.InfoLabel2.Text = "Elementos a Seleccionar"
        Me.InfoLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PackTabPage2
        '
        Me.PackTabPage2.Controls.Add(Me.Obligatorio_Entrar_Un_ElementoGrupo3)
        Me.PackTabPage2.Controls.Add(Me.Nombre_Grupo3)
        Me.PackTabPage2.Controls.Add(Me.Label3)
        Me.PackTabPage2.Controls.Add(Me.Elementos_Grupo3)
        Me.PackTabPage2.Controls.Add(Me.ButtonNoFocus21)
        Me.PackTabPage2.Controls.Add(Me.ButtonNoFocus7)
        Me.PackTabPage2.Controls.Add(Me.ButtonNoFocus8)
        Me.PackTabPage2.Controls.Add(Me.ButtonNoFocus9)
        Me.PackTabPage2.Controls.Add(Me.cmdLineaSuperior3)
        Me.PackTabPage2.Controls.Add(Me.Grid3)
        Me.PackTabPage2.Controls.Add(Me.InfoLabel3)
        Me.PackTabPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.PackTabPage2.Name = "UltraTabPageControl4"
        Me.PackTabPage2.Size = New System.Drawing.Size(852, 276)
        '
        'Obligatorio_Entrar_Un_ElementoGrupo3
        '
        Appearance36.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance36.FontData.BoldAsString = "True"
        Appearance36.FontData.Name = "Arial"
        Appearance36.FontData.SizeInPoints = 9.0!
        Me.Obligatorio_Entrar_Un_ElementoGrupo3.Appearance = Appearance36
        Me.Obligatorio_Entrar_Un_ElementoGrupo3.BackColor = System.Drawing.Color.Transparent
        Me.Obligatorio_Entrar_Un_ElementoGrupo3.BitAsociado = 0
        Me.Obligatorio_Entrar_Un_ElementoGrupo3.BloquearEdicion = False
        Me.Obligatorio_Entrar_Un_ElementoGrupo3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Obligatorio_Entrar_Un_ElementoGrupo3.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.GroupsBindingSource, "ObligatoriedadUnElem_Grupo3", True))
        Me.Obligatorio_Entrar_Un_ElementoGrupo3.Location = New System.Drawing.Point(24, 185)
        Me.Obligatorio_Entrar_Un_ElementoGrupo3.Name = "Obligatorio_Entrar_Un_ElementoGrupo3"
        Me.Obligatorio_Entrar_Un_ElementoGrupo3.Size = New System.Drawing.Size(100, 55)
        Me.Obligatorio_Entrar_Un_ElementoGrupo3.TabIndex = 427
        Me.Obligatorio_Entrar_Un_ElementoGrupo3.Text = "Obligatorio mínimo un elemento"
        '
        'Nombre_Grupo3
        '
        Me.Nombre_Grupo3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Nombre_Grupo3", True))
        Me.Nombre_Grupo3.Location = New System.Drawing.Point(24, 66)
        Me.Nombre_Grupo3.Name = "Nombre_Grupo3"
        Me.Nombre_Grupo3.Size = New System.Drawing.Size(100, 22)
        Me.Nombre_Grupo3.TabIndex = 426
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 15)
        Me.Label3.TabIndex = 425
        Me.Label3.Text = "Nombre Grupo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Elementos_Grupo3
        '
        Me.Elementos_Grupo3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Elementos_Grupo3", True))
        Me.Elementos_Grupo3.Location = New System.Drawing.Point(24, 146)
        Me.Elementos_Grupo3.Name = "Elementos_Grupo3"
        Me.Elementos_Grupo3.Size = New System.Drawing.Size(100, 22)
        Me.Elementos_Grupo3.TabIndex = 424
        Me.Elementos_Grupo3.Value = Nothing
        '
        'ButtonNoFocus21
        '
        Me.ButtonNoFocus21.Appearance = Appearance37
        Me.ButtonNoFocus21.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus21.ConHover = True
        Me.ButtonNoFocus21.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus21.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus21.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonNoFocus21.Image = Nothing
        Me.ButtonNoFocus21.Location = New System.Drawing.Point(794, 116)
        Me.ButtonNoFocus21.Name = "cmdLineaBorrar3"
        Me.ButtonNoFocus21.PressedAppearance = Appearance37
        Me.ButtonNoFocus21.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus21.TabIndex = 423
        Me.ButtonNoFocus21.Text = "x"
        Me.ButtonNoFocus21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus21.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonNoFocus7
        '
        Me.ButtonNoFocus7.Appearance = Appearance38
        Me.ButtonNoFocus7.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus7.ConHover = True
        Me.ButtonNoFocus7.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus7.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus7.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.ButtonNoFocus7.Image = Nothing
        Me.ButtonNoFocus7.Location = New System.Drawing.Point(794, 60)
        Me.ButtonNoFocus7.Name = "cmdLineaArriba3"
        Me.ButtonNoFocus7.PressedAppearance = Appearance38
        Me.ButtonNoFocus7.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus7.TabIndex = 421
        Me.ButtonNoFocus7.Text = Nothing
        Me.ButtonNoFocus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus7.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'ButtonNoFocus8
        '
        Me.ButtonNoFocus8.Appearance = Appearance39
        Me.ButtonNoFocus8.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus8.ConHover = True
        Me.ButtonNoFocus8.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus8.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus8.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.ButtonNoFocus8.Image = Nothing
        Me.ButtonNoFocus8.Location = New System.Drawing.Point(794, 177)
        Me.ButtonNoFocus8.Name = "cmdLineaAbajo3"
        Me.ButtonNoFocus8.PressedAppearance = Appearance39
        Me.ButtonNoFocus8.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus8.TabIndex = 420
        Me.ButtonNoFocus8.Text = Nothing
        Me.ButtonNoFocus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus8.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ButtonNoFocus9
        '
        Me.ButtonNoFocus9.Appearance = Appearance40
        Me.ButtonNoFocus9.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus9.ConHover = True
        Me.ButtonNoFocus9.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus9.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus9.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.ButtonNoFocus9.Image = Nothing
        Me.ButtonNoFocus9.Location = New System.Drawing.Point(794, 223)
        Me.ButtonNoFocus9.Name = "cmdLineaInferior3"
        Me.ButtonNoFocus9.PressedAppearance = Appearance40
        Me.ButtonNoFocus9.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus9.TabIndex = 419
        Me.ButtonNoFocus9.Text = Nothing
        Me.ButtonNoFocus9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus9.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'cmdLineaSuperior3
        '
        Me.cmdLineaSuperior3.Appearance = Appearance41
        Me.cmdLineaSuperior3.BackColor = System.Drawing.Color.Transparent
        Me.cmdLineaSuperior3.ConHover = True
        Me.cmdLineaSuperior3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdLineaSuperior3.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.cmdLineaSuperior3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLineaSuperior3.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.cmdLineaSuperior3.Image = Nothing
        Me.cmdLineaSuperior3.Location = New System.Drawing.Point(794, 14)
        Me.cmdLineaSuperior3.Name = "cmdLineaSuperior3"
        Me.cmdLineaSuperior3.PressedAppearance = Appearance41
        Me.cmdLineaSuperior3.Size = New System.Drawing.Size(50, 40)
        Me.cmdLineaSuperior3.TabIndex = 418
        Me.cmdLineaSuperior3.Text = Nothing
        Me.cmdLineaSuperior3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdLineaSuperior3.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Grid3
        '
        Me.Grid3.ArribaAbajo = False
        Me.Grid3.AsignarLayoutEdicion = True
        Me.Grid3.AsignarLayoutLectura = False
        Me.Grid3.BloquearEdicion = False
        Me.Grid3.DataSource = Me.PacksBindingSource
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid3.DisplayLayout.Appearance = Appearance42
        UltraGridColumn19.Header.VisiblePosition = 0
        UltraGridColumn20.Header.VisiblePosition = 1
        UltraGridColumn21.Header.VisiblePosition = 2
        UltraGridColumn22.Header.VisiblePosition = 3
        UltraGridColumn23.Header.VisiblePosition = 4
        UltraGridColumn24.Header.VisiblePosition = 5
        UltraGridColumn25.Header.VisiblePosition = 6
        UltraGridColumn26.Header.VisiblePosition = 7
        UltraGridColumn27.Header.VisiblePosition = 8
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27})
        Me.Grid3.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.Grid3.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid3.DisplayLayout.MaxRowScrollRegions = 1
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance43.ForeColor = System.Drawing.Color.Black
        Me.Grid3.DisplayLayout.Override.ActiveRowAppearance = Appearance43
        Appearance44.BackColor = System.Drawing.Color.White
        Appearance44.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid3.DisplayLayout.Override.FixedRowAppearance = Appearance44
        Appearance45.BackColor = System.Drawing.Color.White
        Appearance45.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance45.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid3.DisplayLayout.Override.HeaderAppearance = Appearance45
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid3.DisplayLayout.Override.RowAlternateAppearance = Appearance46
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid3.DisplayLayout.Override.RowAppearance = Appearance47
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid3.DisplayLayout.Override.RowSelectorAppearance = Appearance48
        Appearance49.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook3.Appearance = Appearance49
        Appearance50.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook3.ThumbAppearance = Appearance50
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook3.TrackAppearance = Appearance51
        Me.Grid3.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.Grid3.Location = New System.Drawing.Point(148, 10)
        Me.Grid3.Name = "UG3"
        Me.Grid3.Size = New System.Drawing.Size(640, 259)
        Me.Grid3.TabIndex = 414
        '
        'InfoLabel3
        '
        Me.InfoLabel3.BackColor = System.Drawing.Color.Transparent
        Me.InfoLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel3.Location = New System.Drawing.Point(24, 111)
        Me.InfoLabel3.Name = "CodGrupo3Label"
        Me.InfoLabel3.Size = New System.Drawing.Size(100, 32)
        Me.InfoLabel3.TabIndex = 46
        Me.InfoLabel3.Text = "Elementos a Seleccionar"
        Me.InfoLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PackTabPage3
        '
        Me.PackTabPage3.Controls.Add(Me.Obligatorio_Entrar_Un_ElementoGrupo4)
        Me.PackTabPage3.Controls.Add(Me.Nombre_Grupo4)
        Me.PackTabPage3.Controls.Add(Me.Label4)
        Me.PackTabPage3.Controls.Add(Me.Elementos_Grupo4)
        Me.PackTabPage3.Controls.Add(Me.ButtonNoFocus22)
        Me.PackTabPage3.Controls.Add(Me.ButtonNoFocus10)
        Me.PackTabPage3.Controls.Add(Me.ButtonNoFocus11)
        Me.PackTabPage3.Controls.Add(Me.ButtonNoFocus12)
        Me.PackTabPage3.Controls.Add(Me.cmdLineaSuperior4)
        Me.PackTabPage3.Controls.Add(Me.Grid4)
        Me.PackTabPage3.Controls.Add(Me.CodGrupo4Label)
        Me.PackTabPage3.Location = New System.Drawing.Point(-10000, -10000)
        Me.PackTabPage3.Name = "UltraTabPageControl5"
        Me.PackTabPage3.Size = New System.Drawing.Size(852, 276)
        '
        'Obligatorio_Entrar_Un_ElementoGrupo4
        '
        Appearance52.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance52.FontData.BoldAsString = "True"
        Appearance52.FontData.Name = "Arial"
        Appearance52.FontData.SizeInPoints = 9.0!
        Me.Obligatorio_Entrar_Un_ElementoGrupo4.Appearance = Appearance52
        Me.Obligatorio_Entrar_Un_ElementoGrupo4.BackColor = System.Drawing.Color.Transparent
        Me.Obligatorio_Entrar_Un_ElementoGrupo4.BitAsociado = 0
        Me.Obligatorio_Entrar_Un_ElementoGrupo4.BloquearEdicion = False
        Me.Obligatorio_Entrar_Un_ElementoGrupo4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Obligatorio_Entrar_Un_ElementoGrupo4.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.GroupsBindingSource, "ObligatoriedadUnElem_Grupo4", True))
        Me.Obligatorio_Entrar_Un_ElementoGrupo4.Location = New System.Drawing.Point(24, 185)
        Me.Obligatorio_Entrar_Un_ElementoGrupo4.Name = "Obligatorio_Entrar_Un_ElementoGrupo4"
        Me.Obligatorio_Entrar_Un_ElementoGrupo4.Size = New System.Drawing.Size(100, 55)
        Me.Obligatorio_Entrar_Un_ElementoGrupo4.TabIndex = 430
        Me.Obligatorio_Entrar_Un_ElementoGrupo4.Text = "Obligatorio mínimo un elemento"
        '
        'Nombre_Grupo4
        '
        Me.Nombre_Grupo4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Nombre_Grupo4", True))
        Me.Nombre_Grupo4.Location = New System.Drawing.Point(24, 66)
        Me.Nombre_Grupo4.Name = "Nombre_Grupo4"
        Me.Nombre_Grupo4.Size = New System.Drawing.Size(100, 22)
        Me.Nombre_Grupo4.TabIndex = 429
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 15)
        Me.Label4.TabIndex = 428
        Me.Label4.Text = "Nombre Grupo"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Elementos_Grupo4
        '
        Me.Elementos_Grupo4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Elementos_Grupo4", True))
        Me.Elementos_Grupo4.Location = New System.Drawing.Point(24, 146)
        Me.Elementos_Grupo4.Name = "Elementos_Grupo4"
        Me.Elementos_Grupo4.Size = New System.Drawing.Size(100, 22)
        Me.Elementos_Grupo4.TabIndex = 427
        Me.Elementos_Grupo4.Value = Nothing
        '
        'ButtonNoFocus22
        '
        Me.ButtonNoFocus22.Appearance = Appearance53
        Me.ButtonNoFocus22.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus22.ConHover = True
        Me.ButtonNoFocus22.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus22.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus22.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonNoFocus22.Image = Nothing
        Me.ButtonNoFocus22.Location = New System.Drawing.Point(794, 116)
        Me.ButtonNoFocus22.Name = "cmdLineaBorrar4"
        Me.ButtonNoFocus22.PressedAppearance = Appearance53
        Me.ButtonNoFocus22.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus22.TabIndex = 426
        Me.ButtonNoFocus22.Text = "x"
        Me.ButtonNoFocus22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus22.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonNoFocus10
        '
        Me.ButtonNoFocus10.Appearance = Appearance54
        Me.ButtonNoFocus10.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus10.ConHover = True
        Me.ButtonNoFocus10.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus10.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus10.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.ButtonNoFocus10.Image = Nothing
        Me.ButtonNoFocus10.Location = New System.Drawing.Point(794, 60)
        Me.ButtonNoFocus10.Name = "cmdLineaArriba4"
        Me.ButtonNoFocus10.PressedAppearance = Appearance54
        Me.ButtonNoFocus10.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus10.TabIndex = 424
        Me.ButtonNoFocus10.Text = Nothing
        Me.ButtonNoFocus10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus10.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'ButtonNoFocus11
        '
        Me.ButtonNoFocus11.Appearance = Appearance55
        Me.ButtonNoFocus11.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus11.ConHover = True
        Me.ButtonNoFocus11.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus11.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus11.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.ButtonNoFocus11.Image = Nothing
        Me.ButtonNoFocus11.Location = New System.Drawing.Point(794, 177)
        Me.ButtonNoFocus11.Name = "cmdLineaAbajo4"
        Me.ButtonNoFocus11.PressedAppearance = Appearance55
        Me.ButtonNoFocus11.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus11.TabIndex = 423
        Me.ButtonNoFocus11.Text = Nothing
        Me.ButtonNoFocus11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus11.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ButtonNoFocus12
        '
        Me.ButtonNoFocus12.Appearance = Appearance56
        Me.ButtonNoFocus12.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus12.ConHover = True
        Me.ButtonNoFocus12.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus12.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus12.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.ButtonNoFocus12.Image = Nothing
        Me.ButtonNoFocus12.Location = New System.Drawing.Point(794, 223)
        Me.ButtonNoFocus12.Name = "cmdLineaInferior4"
        Me.ButtonNoFocus12.PressedAppearance = Appearance56
        Me.ButtonNoFocus12.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus12.TabIndex = 422
        Me.ButtonNoFocus12.Text = Nothing
        Me.ButtonNoFocus12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus12.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'cmdLineaSuperior4
        '
        Me.cmdLineaSuperior4.Appearance = Appearance57
        Me.cmdLineaSuperior4.BackColor = System.Drawing.Color.Transparent
        Me.cmdLineaSuperior4.ConHover = True
        Me.cmdLineaSuperior4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdLineaSuperior4.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.cmdLineaSuperior4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLineaSuperior4.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.cmdLineaSuperior4.Image = Nothing
        Me.cmdLineaSuperior4.Location = New System.Drawing.Point(794, 14)
        Me.cmdLineaSuperior4.Name = "cmdLineaSuperior4"
        Me.cmdLineaSuperior4.PressedAppearance = Appearance57
        Me.cmdLineaSuperior4.Size = New System.Drawing.Size(50, 40)
        Me.cmdLineaSuperior4.TabIndex = 421
        Me.cmdLineaSuperior4.Text = Nothing
        Me.cmdLineaSuperior4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdLineaSuperior4.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Grid4
        '
        Me.Grid4.ArribaAbajo = False
        Me.Grid4.AsignarLayoutEdicion = True
        Me.Grid4.AsignarLayoutLectura = False
        Me.Grid4.BloquearEdicion = False
        Me.Grid4.DataSource = Me.PacksBindingSource
        Appearance58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid4.DisplayLayout.Appearance = Appearance58
        UltraGridColumn28.Header.VisiblePosition = 0
        UltraGridColumn29.Header.VisiblePosition = 1
        UltraGridColumn30.Header.VisiblePosition = 2
        UltraGridColumn31.Header.VisiblePosition = 3
        UltraGridColumn32.Header.VisiblePosition = 4
        UltraGridColumn33.Header.VisiblePosition = 5
        UltraGridColumn34.Header.VisiblePosition = 6
        UltraGridColumn35.Header.VisiblePosition = 7
        UltraGridColumn36.Header.VisiblePosition = 8
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36})
        Me.Grid4.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.Grid4.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid4.DisplayLayout.MaxRowScrollRegions = 1
        Appearance59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance59.ForeColor = System.Drawing.Color.Black
        Me.Grid4.DisplayLayout.Override.ActiveRowAppearance = Appearance59
        Appearance60.BackColor = System.Drawing.Color.White
        Appearance60.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid4.DisplayLayout.Override.FixedRowAppearance = Appearance60
        Appearance61.BackColor = System.Drawing.Color.White
        Appearance61.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance61.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid4.DisplayLayout.Override.HeaderAppearance = Appearance61
        Appearance62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid4.DisplayLayout.Override.RowAlternateAppearance = Appearance62
        Appearance63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid4.DisplayLayout.Override.RowAppearance = Appearance63
        Appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid4.DisplayLayout.Override.RowSelectorAppearance = Appearance64
        Appearance65.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook4.Appearance = Appearance65
        Appearance66.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook4.ThumbAppearance = Appearance66
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook4.TrackAppearance = Appearance67
        Me.Grid4.DisplayLayout.ScrollBarLook = ScrollBarLook4
        Me.Grid4.Location = New System.Drawing.Point(148, 10)
        Me.Grid4.Name = "UG4"
        Me.Grid4.Size = New System.Drawing.Size(640, 259)
        Me.Grid4.TabIndex = 417
        '
        'CodGrupo4Label
        '
        Me.CodGrupo4Label.BackColor = System.Drawing.Color.Transparent
        Me.CodGrupo4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodGrupo4Label.Location = New System.Drawing.Point(24, 111)
        Me.CodGrupo4Label.Name = "CodGrupo4Label"
        Me.CodGrupo4Label.Size = New System.Drawing.Size(100, 32)
        Me.CodGrupo4Label.TabIndex = 50
        Me.CodGrupo4Label.Text = "Elementos a Seleccionar"
        Me.CodGrupo4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PackTabPage4
        '
        Me.PackTabPage4.Controls.Add(Me.PrimaryEditorCheck)
        Me.PackTabPage4.Controls.Add(Me.Label5)
        Me.PackTabPage4.Controls.Add(Me.Nombre_Grupo5)
        Me.PackTabPage4.Controls.Add(Me.Elementos_Grupo5)
        Me.PackTabPage4.Controls.Add(Me.ButtonNoFocus23)
        Me.PackTabPage4.Controls.Add(Me.ButtonNoFocus13)
        Me.PackTabPage4.Controls.Add(Me.ButtonNoFocus14)
        Me.PackTabPage4.Controls.Add(Me.ButtonNoFocus15)
        Me.PackTabPage4.Controls.Add(Me.cmdLineaSuperior5)
        Me.PackTabPage4.Controls.Add(Me.Grid5)
        Me.PackTabPage4.Controls.Add(Me.CodGrupo5Label)
        Me.PackTabPage4.Location = New System.Drawing.Point(-10000, -10000)
        Me.PackTabPage4.Name = "UltraTabPageControl6"
        Me.PackTabPage4.Size = New System.Drawing.Size(852, 276)
        '
        'PrimaryEditorCheck
        '
        Appearance68.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance68.FontData.BoldAsString = "True"
        Appearance68.FontData.Name = "Arial"
        Appearance68.FontData.SizeInPoints = 9.0!
        Me.PrimaryEditorCheck.Appearance = Appearance68
        Me.PrimaryEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.PrimaryEditorCheck.BitAsociado = 0
        Me.PrimaryEditorCheck.BloquearEdicion = False
        Me.PrimaryEditorCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrimaryEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.GroupsBindingSource, "ObligatoriedadUnElem_Grupo5", True))
        Me.PrimaryEditorCheck.Location = New System.Drawing.Point(24, 185)
        Me.PrimaryEditorCheck.Name = "Obligatorio_Entrar_Un_ElementoGrupo5"
        Me.PrimaryEditorCheck.Size = New System.Drawing.Size(100, 55)
        Me.PrimaryEditorCheck.TabIndex = 433
        Me.PrimaryEditorCheck.Text = "Obligatorio mínimo un elemento"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(24, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 15)
        Me.Label5.TabIndex = 432
        Me.Label5.Text = "Nombre Grupo"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nombre_Grupo5
        '
        Me.Nombre_Grupo5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Nombre_Grupo5", True))
        Me.Nombre_Grupo5.Location = New System.Drawing.Point(24, 66)
        Me.Nombre_Grupo5.Name = "Nombre_Grupo5"
        Me.Nombre_Grupo5.Size = New System.Drawing.Size(100, 22)
        Me.Nombre_Grupo5.TabIndex = 431
        '
        'Elementos_Grupo5
        '
        Me.Elementos_Grupo5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Elementos_Grupo5", True))
        Me.Elementos_Grupo5.Location = New System.Drawing.Point(24, 146)
        Me.Elementos_Grupo5.Name = "Elementos_Grupo5"
        Me.Elementos_Grupo5.Size = New System.Drawing.Size(100, 22)
        Me.Elementos_Grupo5.TabIndex = 430
        Me.Elementos_Grupo5.Value = Nothing
        '
        'ButtonNoFocus23
        '
        Me.ButtonNoFocus23.Appearance = Appearance69
        Me.ButtonNoFocus23.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus23.ConHover = True
        Me.ButtonNoFocus23.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus23.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus23.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonNoFocus23.Image = Nothing
        Me.ButtonNoFocus23.Location = New System.Drawing.Point(794, 116)
        Me.ButtonNoFocus23.Name = "cmdLineaBorrar5"
        Me.ButtonNoFocus23.PressedAppearance = Appearance69
        Me.ButtonNoFocus23.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus23.TabIndex = 429
        Me.ButtonNoFocus23.Text = "x"
        Me.ButtonNoFocus23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus23.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonNoFocus13
        '
        Me.ButtonNoFocus13.Appearance = Appearance70
        Me.ButtonNoFocus13.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus13.ConHover = True
        Me.ButtonNoFocus13.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus13.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus13.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.ButtonNoFocus13.Image = Nothing
        Me.ButtonNoFocus13.Location = New System.Drawing.Point(794, 60)
        Me.ButtonNoFocus13.Name = "cmdLineaArriba5"
        Me.ButtonNoFocus13.PressedAppearance = Appearance70
        Me.ButtonNoFocus13.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus13.TabIndex = 427
        Me.ButtonNoFocus13.Text = Nothing
        Me.ButtonNoFocus13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus13.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'ButtonNoFocus14
        '
        Me.ButtonNoFocus14.Appearance = Appearance71
        Me.ButtonNoFocus14.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus14.ConHover = True
        Me.ButtonNoFocus14.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus14.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus14.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.ButtonNoFocus14.Image = Nothing
        Me.ButtonNoFocus14.Location = New System.Drawing.Point(794, 177)
        Me.ButtonNoFocus14.Name = "cmdLineaAbajo5"
        Me.ButtonNoFocus14.PressedAppearance = Appearance71
        Me.ButtonNoFocus14.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus14.TabIndex = 426
        Me.ButtonNoFocus14.Text = Nothing
        Me.ButtonNoFocus14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus14.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ButtonNoFocus15
        '
        Me.ButtonNoFocus15.Appearance = Appearance72
        Me.ButtonNoFocus15.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus15.ConHover = True
        Me.ButtonNoFocus15.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus15.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus15.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.ButtonNoFocus15.Image = Nothing
        Me.ButtonNoFocus15.Location = New System.Drawing.Point(794, 223)
        Me.ButtonNoFocus15.Name = "cmdLineaInferior5"
        Me.ButtonNoFocus15.PressedAppearance = Appearance72
        Me.ButtonNoFocus15.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus15.TabIndex = 425
        Me.ButtonNoFocus15.Text = Nothing
        Me.ButtonNoFocus15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus15.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'cmdLineaSuperior5
        '
        Me.cmdLineaSuperior5.Appearance = Appearance73
        Me.cmdLineaSuperior5.BackColor = System.Drawing.Color.Transparent
        Me.cmdLineaSuperior5.ConHover = True
        Me.cmdLineaSuperior5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdLineaSuperior5.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.cmdLineaSuperior5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLineaSuperior5.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.cmdLineaSuperior5.Image = Nothing
        Me.cmdLineaSuperior5.Location = New System.Drawing.Point(794, 14)
        Me.cmdLineaSuperior5.Name = "cmdLineaSuperior5"
        Me.cmdLineaSuperior5.PressedAppearance = Appearance73
        Me.cmdLineaSuperior5.Size = New System.Drawing.Size(50, 40)
        Me.cmdLineaSuperior5.TabIndex = 424
        Me.cmdLineaSuperior5.Text = Nothing
        Me.cmdLineaSuperior5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdLineaSuperior5.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Grid5
        '
        Me.Grid5.ArribaAbajo = False
        Me.Grid5.AsignarLayoutEdicion = True
        Me.Grid5.AsignarLayoutLectura = False
        Me.Grid5.BloquearEdicion = False
        Me.Grid5.DataSource = Me.PacksBindingSource
        Appearance74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid5.DisplayLayout.Appearance = Appearance74
        UltraGridColumn37.Header.VisiblePosition = 0
        UltraGridColumn38.Header.VisiblePosition = 1
        UltraGridColumn39.Header.VisiblePosition = 2
        UltraGridColumn40.Header.VisiblePosition = 3
        UltraGridColumn41.Header.VisiblePosition = 4
        UltraGridColumn42.Header.VisiblePosition = 5
        UltraGridColumn43.Header.VisiblePosition = 6
        UltraGridColumn44.Header.VisiblePosition = 7
        UltraGridColumn45.Header.VisiblePosition = 8
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45})
        Me.Grid5.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.Grid5.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid5.DisplayLayout.MaxRowScrollRegions = 1
        Appearance75.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance75.ForeColor = System.Drawing.Color.Black
        Me.Grid5.DisplayLayout.Override.ActiveRowAppearance = Appearance75
        Appearance76.BackColor = System.Drawing.Color.White
        Appearance76.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid5.DisplayLayout.Override.FixedRowAppearance = Appearance76
        Appearance77.BackColor = System.Drawing.Color.White
        Appearance77.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance77.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance77.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid5.DisplayLayout.Override.HeaderAppearance = Appearance77
        Appearance78.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid5.DisplayLayout.Override.RowAlternateAppearance = Appearance78
        Appearance79.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid5.DisplayLayout.Override.RowAppearance = Appearance79
        Appearance80.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid5.DisplayLayout.Override.RowSelectorAppearance = Appearance80
        Appearance81.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook5.Appearance = Appearance81
        Appearance82.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook5.ThumbAppearance = Appearance82
        Appearance83.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook5.TrackAppearance = Appearance83
        Me.Grid5.DisplayLayout.ScrollBarLook = ScrollBarLook5
        Me.Grid5.Location = New System.Drawing.Point(148, 10)
        Me.Grid5.Name = "UG5"
        Me.Grid5.Size = New System.Drawing.Size(640, 259)
        Me.Grid5.TabIndex = 420
        '
        'CodGrupo5Label
        '
        Me.CodGrupo5Label.BackColor = System.Drawing.Color.Transparent
        Me.CodGrupo5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodGrupo5Label.Location = New System.Drawing.Point(24, 111)
        Me.CodGrupo5Label.Name = "CodGrupo5Label"
        Me.CodGrupo5Label.Size = New System.Drawing.Size(100, 32)
        Me.CodGrupo5Label.TabIndex = 54
        Me.CodGrupo5Label.Text = "Elementos a Seleccionar"
        Me.CodGrupo5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PackTabPage5
        '
        Me.PackTabPage5.Controls.Add(Me.Obligatorio_Entrar_Un_ElementoGrupo6)
        Me.PackTabPage5.Controls.Add(Me.Nombre_Grupo6)
        Me.PackTabPage5.Controls.Add(Me.Label6)
        Me.PackTabPage5.Controls.Add(Me.Elementos_Grupo6)
        Me.PackTabPage5.Controls.Add(Me.ButtonNoFocus24)
        Me.PackTabPage5.Controls.Add(Me.ButtonNoFocus16)
        Me.PackTabPage5.Controls.Add(Me.ButtonNoFocus17)
        Me.PackTabPage5.Controls.Add(Me.ButtonNoFocus18)
        Me.PackTabPage5.Controls.Add(Me.cmdLineaSuperior6)
        Me.PackTabPage5.Controls.Add(Me.Grid6)
        Me.PackTabPage5.Controls.Add(Me.InfoLabel4)
        Me.PackTabPage5.Location = New System.Drawing.Point(-10000, -10000)
        Me.PackTabPage5.Name = "UltraTabPageControl7"
        Me.PackTabPage5.Size = New System.Drawing.Size(852, 276)
        '
        'Obligatorio_Entrar_Un_ElementoGrupo6
        '
        Appearance84.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance84.FontData.BoldAsString = "True"
        Appearance84.FontData.Name = "Arial"
        Appearance84.FontData.SizeInPoints = 9.0!
        Me.Obligatorio_Entrar_Un_ElementoGrupo6.Appearance = Appearance84
        Me.Obligatorio_Entrar_Un_ElementoGrupo6.BackColor = System.Drawing.Color.Transparent
        Me.Obligatorio_Entrar_Un_ElementoGrupo6.BitAsociado = 0
        Me.Obligatorio_Entrar_Un_ElementoGrupo6.BloquearEdicion = False
        Me.Obligatorio_Entrar_Un_ElementoGrupo6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Obligatorio_Entrar_Un_ElementoGrupo6.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.GroupsBindingSource, "ObligatoriedadUnElem_Grupo6", True))
        Me.Obligatorio_Entrar_Un_ElementoGrupo6.Location = New System.Drawing.Point(24, 185)
        Me.Obligatorio_Entrar_Un_ElementoGrupo6.Name = "Obligatorio_Entrar_Un_ElementoGrupo6"
        Me.Obligatorio_Entrar_Un_ElementoGrupo6.Size = New System.Drawing.Size(100, 55)
        Me.Obligatorio_Entrar_Un_ElementoGrupo6.TabIndex = 436
        Me.Obligatorio_Entrar_Un_ElementoGrupo6.Text = "Obligatorio mínimo un elemento"
        '
        'Nombre_Grupo6
        '
        Me.Nombre_Grupo6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Nombre_Grupo6", True))
        Me.Nombre_Grupo6.Location = New System.Drawing.Point(24, 66)
        Me.Nombre_Grupo6.Name = "Nombre_Grupo6"
        Me.Nombre_Grupo6.Size = New System.Drawing.Size(100, 22)
        Me.Nombre_Grupo6.TabIndex = 435
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 15)
        Me.Label6.TabIndex = 434
        Me.Label6.Text = "Nombre Grupo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Elementos_Grupo6
        '
        Me.Elementos_Grupo6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GroupsBindingSource, "Elementos_Grupo6", True))
        Me.Elementos_Grupo6.Location = New System.Drawing.Point(24, 146)
        Me.Elementos_Grupo6.Name = "Elementos_Grupo6"
        Me.Elementos_Grupo6.Size = New System.Drawing.Size(100, 22)
        Me.Elementos_Grupo6.TabIndex = 433
        Me.Elementos_Grupo6.Value = Nothing
        '
        'ButtonNoFocus24
        '
        Me.ButtonNoFocus24.Appearance = Appearance85
        Me.ButtonNoFocus24.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus24.ConHover = True
        Me.ButtonNoFocus24.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus24.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus24.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonNoFocus24.Image = Nothing
        Me.ButtonNoFocus24.Location = New System.Drawing.Point(794, 116)
        Me.ButtonNoFocus24.Name = "cmdLineaBorrar6"
        Me.ButtonNoFocus24.PressedAppearance = Appearance85
        Me.ButtonNoFocus24.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus24.TabIndex = 432
        Me.ButtonNoFocus24.Text = "x"
        Me.ButtonNoFocus24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus24.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ButtonNoFocus16
        '
        Me.ButtonNoFocus16.Appearance = Appearance86
        Me.ButtonNoFocus16.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus16.ConHover = True
        Me.ButtonNoFocus16.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus16.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus16.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.ButtonNoFocus16.Image = Nothing
        Me.ButtonNoFocus16.Location = New System.Drawing.Point(794, 60)
        Me.ButtonNoFocus16.Name = "cmdLineaArriba6"
        Me.ButtonNoFocus16.PressedAppearance = Appearance86
        Me.ButtonNoFocus16.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus16.TabIndex = 430
        Me.ButtonNoFocus16.Text = Nothing
        Me.ButtonNoFocus16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus16.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'ButtonNoFocus17
        '
        Me.ButtonNoFocus17.Appearance = Appearance87
        Me.ButtonNoFocus17.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus17.ConHover = True
        Me.ButtonNoFocus17.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus17.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus17.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.ButtonNoFocus17.Image = Nothing
        Me.ButtonNoFocus17.Location = New System.Drawing.Point(794, 177)
        Me.ButtonNoFocus17.Name = "cmdLineaAbajo6"
        Me.ButtonNoFocus17.PressedAppearance = Appearance87
        Me.ButtonNoFocus17.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus17.TabIndex = 429
        Me.ButtonNoFocus17.Text = Nothing
        Me.ButtonNoFocus17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus17.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ButtonNoFocus18
        '
        Me.ButtonNoFocus18.Appearance = Appearance88
        Me.ButtonNoFocus18.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNoFocus18.ConHover = True
        Me.ButtonNoFocus18.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNoFocus18.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ButtonNoFocus18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoFocus18.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.ButtonNoFocus18.Image = Nothing
        Me.ButtonNoFocus18.Location = New System.Drawing.Point(794, 223)
        Me.ButtonNoFocus18.Name = "cmdLineaInferior6"
        Me.ButtonNoFocus18.PressedAppearance = Appearance88
        Me.ButtonNoFocus18.Size = New System.Drawing.Size(50, 40)
        Me.ButtonNoFocus18.TabIndex = 428
        Me.ButtonNoFocus18.Text = Nothing
        Me.ButtonNoFocus18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNoFocus18.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'cmdLineaSuperior6
        '
        Me.cmdLineaSuperior6.Appearance = Appearance89
        Me.cmdLineaSuperior6.BackColor = System.Drawing.Color.Transparent
        Me.cmdLineaSuperior6.ConHover = True
        Me.cmdLineaSuperior6.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdLineaSuperior6.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.cmdLineaSuperior6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLineaSuperior6.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.cmdLineaSuperior6.Image = Nothing
        Me.cmdLineaSuperior6.Location = New System.Drawing.Point(794, 14)
        Me.cmdLineaSuperior6.Name = "cmdLineaSuperior6"
        Me.cmdLineaSuperior6.PressedAppearance = Appearance89
        Me.cmdLineaSuperior6.Size = New System.Drawing.Size(50, 40)
        Me.cmdLineaSuperior6.TabIndex = 427
        Me.cmdLineaSuperior6.Text = Nothing
        Me.cmdLineaSuperior6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdLineaSuperior6.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Grid6
        '
        Me.Grid6.ArribaAbajo = False
        Me.Grid6.AsignarLayoutEdicion = True
        Me.Grid6.AsignarLayoutLectura = False
        Me.Grid6.BloquearEdicion = False
        Me.Grid6.DataSource = Me.PacksBindingSource
        Appearance90.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid6.DisplayLayout.Appearance = Appearance90
        UltraGridColumn46.Header.VisiblePosition = 0
        UltraGridColumn47.Header.VisiblePosition = 1
        UltraGridColumn48.Header.VisiblePosition = 2
        UltraGridColumn49.Header.VisiblePosition = 3
        UltraGridColumn50.Header.VisiblePosition = 4
        UltraGridColumn51.Header.VisiblePosition = 5
        UltraGridColumn52.Header.VisiblePosition = 6
        UltraGridColumn53.Header.VisiblePosition = 7
        UltraGridColumn54.Header.VisiblePosition = 8
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54})
        Me.Grid6.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.Grid6.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid6.DisplayLayout.MaxRowScrollRegions = 1
        Appearance91.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance91.ForeColor = System.Drawing.Color.Black
        Me.Grid6.DisplayLayout.Override.ActiveRowAppearance = Appearance91
        Appearance92.BackColor = System.Drawing.Color.White
        Appearance92.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid6.DisplayLayout.Override.FixedRowAppearance = Appearance92
        Appearance93.BackColor = System.Drawing.Color.White
        Appearance93.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance93.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance93.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid6.DisplayLayout.Override.HeaderAppearance = Appearance93
        Appearance94.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid6.DisplayLayout.Override.RowAlternateAppearance = Appearance94
        Appearance95.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid6.DisplayLayout.Override.RowAppearance = Appearance95
        Appearance96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid6.DisplayLayout.Override.RowSelectorAppearance = Appearance96
        Appearance97.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook6.Appearance = Appearance97
        Appearance98.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook6.ThumbAppearance = Appearance98
        Appearance99.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook6.TrackAppearance = Appearance99
        Me.Grid6.DisplayLayout.ScrollBarLook = ScrollBarLook6
        Me.Grid6.Location = New System.Drawing.Point(148, 10)
        Me.Grid6.Name = "UG6"
        Me.Grid6.Size = New System.Drawing.Size(640, 259)
        Me.Grid6.TabIndex = 423
        '
        'InfoLabel4
        '
        Me.InfoLabel4.BackColor = System.Drawing.Color.Transparent
        Me.InfoLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel4.Location = New System.Drawing.Point(24, 111)
        Me.InfoLabel4.Name = "CodGrupo6Label"
        Me.InfoLabel4.Size = New System.Drawing.Size(100, 32)
        Me.InfoLabel4.TabIndex = 58
        Me.InfoLabel4.Text = "Elementos a Seleccionar"
        Me.InfoLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainTab
        '
        Appearance100.BackColor = System.Drawing.Color.White
        Me.MainTab.ActiveTabAppearance = Appearance100
        Me.MainTab.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance101.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance101.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance101.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance101.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance101.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTab.Appearance = Appearance101
        Appearance102.BackColor = System.Drawing.Color.White
        Appearance102.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance102.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance102.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance102.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance102.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTab.ClientAreaAppearance = Appearance102
        Me.MainTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTab.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTab.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTab.Controls.Add(Me.PackTabPage1)
        Me.MainTab.Controls.Add(Me.PackTabPage2)
        Me.MainTab.Controls.Add(Me.PackTabPage3)
        Me.MainTab.Controls.Add(Me.PackTabPage4)
        Me.MainTab.Controls.Add(Me.PackTabPage5)
        Me.MainTab.Location = New System.Drawing.Point(9, 47)
        Me.MainTab.Name = "UltraTab"
        Me.MainTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTab.Size = New System.Drawing.Size(856, 302)
        Me.MainTab.TabIndex = 429
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos generales"
        UltraTab2.Key = "G1"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Grupo 1"
        UltraTab3.Key = "G2"
        UltraTab3.TabPage = Me.PackTabPage1
        UltraTab3.Text = "Grupo 2"
        UltraTab4.Key = "G3"
        UltraTab4.TabPage = Me.PackTabPage2
        UltraTab4.Text = "Grupo 3"
        UltraTab5.Key = "G4"
        UltraTab5.TabPage = Me.PackTabPage3
        UltraTab5.Text = "Grupo 4"
        UltraTab6.Key = "G5"
        UltraTab6.TabPage = Me.PackTabPage4
        UltraTab6.Text = "Grupo 5"
        UltraTab7.Key = "G6"
        UltraTab7.TabPage = Me.PackTabPage5
        UltraTab7.Text = "Grupo 6"
        Me.MainTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7})
        Me.MainTab.TabStop = False
        Me.MainTab.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(852, 276)
        '
        'PluContainer1
        '
        Me.PluContainer1.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PluContainer1.BorderColor = System.Drawing.Color.Black
        Me.PluContainer1.BorderRadius = 0
        Me.PluContainer1.BorderSize = 1
        Me.PluContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PluContainer1.ColorBordePLUs = System.Drawing.Color.Black
        Me.PluContainer1.ColorDegradadoPLUs = False
        Me.PluContainer1.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.PluContainer1.ImagenPluHeight = 60
        Me.PluContainer1.ImagenPluWidth = 60
        Me.PluContainer1.Location = New System.Drawing.Point(242, 8)
        Me.PluContainer1.MargenHor = 5
        Me.PluContainer1.MargenVer = 5
        Me.PluContainer1.Margin = New System.Windows.Forms.Padding(2)
        Me.PluContainer1.Multipagina = False
        Me.PluContainer1.Name = "ContenedorPLUs"
        Me.PluContainer1.Pagina = 0
        Me.PluContainer1.PlusConSubtitulo = False
        Me.PluContainer1.RadioImgPorcentaje = 0
        Me.PluContainer1.SeparacionMinimaHor = 3
        Me.PluContainer1.SeparacionMinimaVer = 3
        Me.PluContainer1.Size = New System.Drawing.Size(601, 275)
        Me.PluContainer1.TabIndex = 0
        Me.PluContainer1.TabStop = False
        Me.PluContainer1.TamanyoBordePLUs = 1
        Me.PluContainer1.Text = "ZContenedorPLUs1"
        Me.PluContainer1.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.PluContainer1.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Fila
        '
        'PluContainer2
        '
        Me.PluContainer2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PluContainer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PluContainer2.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PluContainer2.BorderColor = System.Drawing.Color.Black
        Me.PluContainer2.BorderRadius = 0
        Me.PluContainer2.BorderSize = 1
        Me.PluContainer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PluContainer2.ColorBordePLUs = System.Drawing.Color.Black
        Me.PluContainer2.ColorDegradadoPLUs = False
        Me.PluContainer2.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.PluContainer2.ImagenPluHeight = 56
        Me.PluContainer2.ImagenPluWidth = 56
        Me.PluContainer2.Location = New System.Drawing.Point(8, 8)
        Me.PluContainer2.MargenHor = 3
        Me.PluContainer2.MargenVer = 3
        Me.PluContainer2.Margin = New System.Windows.Forms.Padding(2)
        Me.PluContainer2.Multipagina = False
        Me.PluContainer2.Name = "ContenedorDepartamentos"
        Me.PluContainer2.Pagina = 0
        Me.PluContainer2.PlusConSubtitulo = False
        Me.PluContainer2.RadioImgPorcentaje = 0
        Me.PluContainer2.SeparacionMinimaHor = 3
        Me.PluContainer2.SeparacionMinimaVer = 3
        Me.PluContainer2.Size = New System.Drawing.Size(231, 275)
        Me.PluContainer2.TabIndex = 0
        Me.PluContainer2.TabStop = False
        Me.PluContainer2.TamanyoBordePLUs = 1
        Me.PluContainer2.Text = "ZContenedorPLUs1"
        Me.PluContainer2.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.PluContainer2.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Fila
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ActionButton1)
        Me.Panel1.Controls.Add(Me.PluContainer2)
        Me.Panel1.Controls.Add(Me.ActionButton2)
        Me.Panel1.Controls.Add(Me.PluContainer1)
        Me.Panel1.Location = New System.Drawing.Point(9, 354)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(853, 329)
        Me.Panel1.TabIndex = 431
        '
        'ActionButton1
        '
        Me.ActionButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton1.ForeColor = System.Drawing.Color.Black
        Me.ActionButton1.Location = New System.Drawing.Point(474, 288)
        Me.ActionButton1.Name = "Btn_SelecPlu"
        Me.ActionButton1.Size = New System.Drawing.Size(369, 33)
        Me.ActionButton1.TabIndex = 420
        Me.ActionButton1.Text = "Seleccionar Artículo"
        Me.ActionButton1.UseVisualStyleBackColor = True
        '
        'ActionButton2
        '
        Me.ActionButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton2.Location = New System.Drawing.Point(8, 288)
        Me.ActionButton2.Name = "Btn_SelecDepar"
        Me.ActionButton2.Size = New System.Drawing.Size(369, 33)
        Me.ActionButton2.TabIndex = 419
        Me.ActionButton2.Text = "Seleccionar Departamento"
        Me.ActionButton2.UseVisualStyleBackColor = True
        '
        'PackDefinitionForm
        '
        Me.ClientSize = New System.Drawing.Size(870, 691)
        Me.Name = "FormDefinicionPacks"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.GroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDefinicionPacks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrecioFijo_SumasPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.Nombre_Grupo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Elementos_Grupo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PacksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PackTabPage1.ResumeLayout(False)
        Me.PackTabPage1.PerformLayout()
        CType(Me.Nombre_Grupo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Elementos_Grupo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PackTabPage2.ResumeLayout(False)
        Me.PackTabPage2.PerformLayout()
        CType(Me.Nombre_Grupo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Elementos_Grupo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PackTabPage3.ResumeLayout(False)
        Me.PackTabPage3.PerformLayout()
        CType(Me.Nombre_Grupo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Elementos_Grupo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PackTabPage4.ResumeLayout(False)
        Me.PackTabPage4.PerformLayout()
        CType(Me.Nombre_Grupo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Elementos_Grupo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PackTabPage5.ResumeLayout(False)
        Me.PackTabPage5.PerformLayout()
        CType(Me.Nombre_Grupo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Elementos_Grupo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTab.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
