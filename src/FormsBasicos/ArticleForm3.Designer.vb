<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ArticleForm3
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab11 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab12 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab14 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab15 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab16 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab17 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab19 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab20 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab21 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab22 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab23 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab24 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab25 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab26 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab27 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab28 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab29 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab30 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab31 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab32 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab33 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem33 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem34 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem35 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem36 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem37 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem38 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem39 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem40 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem41 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem42 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem43 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem44 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem45 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.FichaTabControl = New CapaUtil.TellaNoPestanya
        Me.FichaTabControlSharedPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.FichaTabControlPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.FichaTabControlPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.FichaTabControlPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.FichaTabControlPage4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.FichaTabControlPage5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.FichaTabControlPage6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.FichaTabControlPage7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GeneralTabControl = New CapaUtil.TellaNoPestanya
        Me.GeneralTabControlSharedPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.GeneralTabControlPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GeneralTabControlPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GeneralTabControlPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GeneralTabControlPage4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GeneralTabControlPage5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GeneralTabControlPage6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GeneralTabControlPage7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SeccionesTabControl = New CapaUtil.TellaNoPestanya
        Me.SeccionesTabControlSharedPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.SeccionesTabControlPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SeccionesTabControlPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SeccionesTabControlPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SeccionesTabControlPage4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SeccionesTabControlPage5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SeccionesTabControlPage6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SeccionesTabControlPage7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SeccionesTabControlPage8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SeccionesTabControlPage9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SeccionesTabControlPage10 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SeccionesTabControlPage11 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SeccionesTabControlPage12 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SeccionesTabControlPage13 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ComprasTabControl = New CapaUtil.TellaNoPestanya
        Me.ComprasTabControlSharedPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.ComprasTabControlPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ComprasTabControlPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ProveedoresTabControl = New CapaUtil.TellaNoPestanya
        Me.ProveedoresTabControlSharedPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.ProveedoresTabControlPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ProveedoresTabControlPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.LineasTabControl = New CapaUtil.TellaNoPestanya
        Me.LineasTabControlSharedPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.LineasTabControlPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.DetalleTabControl = New CapaUtil.TellaNoPestanya
        Me.DetalleTabControlSharedPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.DetalleTabControlPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.AccionLabel = New System.Windows.Forms.Label
        Me.Accion10Button = New CapaUtil.TellaNoBotonSinFoco
        Me.Accion11Button = New CapaUtil.TellaNoBotonSinFoco
        Me.Accion1Button = New CapaUtil.TellaNoBotonSinFoco
        Me.Accion2Button = New CapaUtil.TellaNoBotonSinFoco
        Me.Accion3Button = New CapaUtil.TellaNoBotonSinFoco
        Me.Accion4Button = New CapaUtil.TellaNoBotonSinFoco
        Me.Accion5Button = New CapaUtil.TellaNoBotonSinFoco
        Me.Accion6Button = New CapaUtil.TellaNoBotonSinFoco
        Me.Accion7Button = New CapaUtil.TellaNoBotonSinFoco
        Me.Accion8Button = New CapaUtil.TellaNoBotonSinFoco
        Me.Accion9Button = New CapaUtil.TellaNoBotonSinFoco
        Me.Activar_Coste_Manual_En_Ventas = New CapaUtil.TellaNoEditorCheck
        Me.Activar_Coste_ManualCheck = New CapaUtil.TellaNoEditorCheck
        Me.Activar_DefinicionTyC_1 = New CapaUtil.TellaNoEditorCheck
        Me.Activar_DefinicionTyC_2 = New CapaUtil.TellaNoEditorCheck
        Me.Activar_DefinicionTyC_3 = New CapaUtil.TellaNoEditorCheck
        Me.Activar_OpcionCheck = New CapaUtil.TellaNoEditorCheck
        Me.Acumula_PuntosUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.ADevolucionUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Adulto_Menos = New CapaUtil.TellaNoEditorOption
        Me.AlergenosLabel = New System.Windows.Forms.Label
        Me.AplicarLabel = New System.Windows.Forms.Label
        Me.Aplicar_Precio_PorTyc = New CapaUtil.TellaNoEditorCheck
        Me.Aplicar_RedondeoUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.AplicarDtosDelArticuloEn_Combinados = New CapaUtil.TellaNoEditorCheck
        Me.AplicarDtosDelArticuloEn_Proporciones = New CapaUtil.TellaNoEditorCheck
        Me.AplicarDtosDelArticuloEn_Tyc = New CapaUtil.TellaNoEditorCheck
        Me.AplicarPrecioCheck = New CapaUtil.TellaNoEditorCheck
        Me.Art10Buscar = New CapaUtil.TellaNoBotonBuscador
        Me.Art2Buscar = New CapaUtil.TellaNoBotonBuscador
        Me.Art3Buscar = New CapaUtil.TellaNoBotonBuscador
        Me.Art4Buscar = New CapaUtil.TellaNoBotonBuscador
        Me.Art5Buscar = New CapaUtil.TellaNoBotonBuscador
        Me.Art7Buscar = New CapaUtil.TellaNoBotonBuscador
        Me.Art8Buscar = New CapaUtil.TellaNoBotonBuscador
        Me.Art9Buscar = New CapaUtil.TellaNoBotonBuscador
        Me.Articulo_Apto_Menores = New CapaUtil.TellaNoEditorCheck
        Me.Articulo_Con_Alergias = New CapaUtil.TellaNoEditorCheck
        Me.Articulo_Con_Num_Serie = New CapaUtil.TellaNoEditorCheck
        Me.Articulo_ConRebajas = New CapaUtil.TellaNoEditorCheck
        Me.Articulo_Entrada = New CapaUtil.TellaNoEditorCheck
        Me.Articulo_InactivoLabel = New System.Windows.Forms.Label
        Me.Articulo_RebajadoUltraCombo = New CapaUtil.TellaNoEditorCombo
        Me.Articulo_TrazabilidadLabel = New System.Windows.Forms.Label
        Me.Articulo_TyC = New CapaUtil.TellaNoEditorCheck
        Me.Articulo_Web = New CapaUtil.TellaNoEditorCheck
        Me.ArticuloDestacable_Web = New CapaUtil.TellaNoEditorCheck
        Me.ArticuloGrupoCheck = New CapaUtil.TellaNoEditorCheck
        Me.ArticuloOpcionCheck = New CapaUtil.TellaNoEditorCheck
        Me.ArticuloVentaCheck = New CapaUtil.TellaNoEditorCheck
        Me.Asociar1Label = New System.Windows.Forms.Label
        Me.Asociar2Label = New System.Windows.Forms.Label
        Me.AvisoLabel = New System.Windows.Forms.Label
        Me.Aviso2Label = New System.Windows.Forms.Label
        Me.Bloqueo_Compras = New CapaUtil.TellaNoEditorCheck
        Me.Bloqueo_Ventas = New CapaUtil.TellaNoEditorCheck
        Me.BloqueoCheck = New CapaUtil.TellaNoEditorCheck
        Me.BloqueoUltraCombo = New CapaUtil.TellaNoEditorCombo
        Me.BuscarDepartamento1 = New CapaUtil.TellaNoBotonBuscador
        Me.BuscarLotesPerfiles = New CapaUtil.TellaNoBotonBuscador
        Me.BuscarPlu1 = New CapaUtil.TellaNoBotonBuscador
        Me.CADepartamento = New CapaUtil.TellaNoLabelAsociado
        Me.CaFastFood = New CapaUtil.TellaNoLabelAsociado
        Me.Calculo1Label = New System.Windows.Forms.Label
        Me.Calculo2Label = New System.Windows.Forms.Label
        Me.CalculoTotalesProporcionGroupBox = New System.Windows.Forms.GroupBox
        Me.Cambiar_Precio_Si_Result_Mayor_ActualUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Cambiar_PVP_Entrar_AlbaCUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.CaMenu = New CapaUtil.TellaNoLabelAsociado
        Me.Campo1Label = New System.Windows.Forms.Label
        Me.Campo2Label = New System.Windows.Forms.Label
        Me.Canjeable_PuntosUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Cantidad_Descontar_Proporcion_2Label = New System.Windows.Forms.Label
        Me.Cantidad_Descontar_Proporcion_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Cantidad_Descontar_Proporcion_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Cantidad_Descontar_Proporcion_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Cantidad_Descontar_Proporcion_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Cantidad_Descontar_Proporcion_6UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Cantidad_Descontar_Proporcion_7UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Cantidad_Descontar_Proporcion_8UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Cantidad_Descontar_Proporcion_9UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.CaPack = New CapaUtil.TellaNoLabelAsociado
        Me.CaPack2 = New CapaUtil.TellaNoLabelAsociado
        Me.CaPerfilSuplemento = New CapaUtil.TellaNoLabelAsociado
        Me.CaPerfilSuplementoAc = New CapaUtil.TellaNoLabelAsociado
        Me.CaSugerencia = New CapaUtil.TellaNoLabelAsociado
        Me.CaSugerenciaBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.cFechas = New CapaUtil.TellaNoEditorCheck
        Me.cmbRegimenIvaForzado = New CapaUtil.TellaNoEditorCombo
        Me.CmbRegimenIvaForzadoDos = New CapaUtil.TellaNoEditorCombo
        Me.Cocina1Label = New System.Windows.Forms.Label
        Me.Cocina2Label = New System.Windows.Forms.Label
        Me.Cod_Depto_Aplicar = New CapaUtil.TellaNoEditorNumerico
        Me.Cod_Depto_Venta = New CapaUtil.TellaNoEditorNumerico
        Me.Cod_Depto_VentaLabel = New System.Windows.Forms.Label
        Me.Cod_Familia = New CapaUtil.TellaNoEditorNumerico
        Me.Cod_Iva = New CapaUtil.TellaNoEditorNumerico
        Me.Cod_IvaVentaTPV = New CapaUtil.TellaNoEditorNumerico
        Me.Cod_SubFamilia = New CapaUtil.TellaNoEditorNumerico
        Me.CodAlergias = New CapaUtil.TellaNoGrid
        Me.CodAlm = New CapaUtil.TellaNoGrid
        Me.CodAux = New CapaUtil.TellaNoGrid
        Me.CodCombinacionesTyC = New CapaUtil.TellaNoGrid
        Me.CodDefinicionTyC_1 = New CapaUtil.TellaNoGrid
        Me.CodDefinicionTyC_2 = New CapaUtil.TellaNoGrid
        Me.CodDefinicionTyC_3 = New CapaUtil.TellaNoGrid
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoLabel = New System.Windows.Forms.Label
        Me.Codigo_Articulo_CombinadoUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Codigo_ConfigGuardarropa = New CapaUtil.TellaNoEditorNumerico
        Me.Codigo_ConfigGuardarropaBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.Codigo_ConfigGuardarropaLabelLookup = New CapaUtil.TellaNoLabelAsociado
        Me.Codigo_Depto_Asoc_CombinadoLabel = New System.Windows.Forms.Label
        Me.Codigo_FabricanteCombo = New CapaUtil.TellaNoEditorCombo
        Me.Codigo_Familia_CombinadoUltraCombo = New CapaUtil.TellaNoEditorCombo
        Me.Codigo_FamiliaCombo = New CapaUtil.TellaNoEditorCombo
        Me.Codigo_GenericoCombo = New CapaUtil.TellaNoEditorCombo
        Me.Codigo_IVA_HosteleriaDos = New CapaUtil.TellaNoEditorNumerico
        Me.Codigo_IVA_Venta = New CapaUtil.TellaNoEditorNumerico
        Me.Codigo_IVA_VentaBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.Codigo_IVA_VentaLabelLookup = New CapaUtil.TellaNoLabelAsociado
        Me.Codigo_Marca = New CapaUtil.TellaNoEditorNumerico
        Me.Codigo_MarcaLabel = New System.Windows.Forms.Label
        Me.Codigo_MarcaLabelLookup = New CapaUtil.TellaNoLabelAsociado
        Me.Codigo_Perfil_ComentarioLabel = New System.Windows.Forms.Label
        Me.Codigo_PluUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Codigo_SeccionUltraCombo = New CapaUtil.TellaNoEditorCombo
        Me.Codigo_SubfamiliaCombo = New CapaUtil.TellaNoEditorCombo
        Me.Codigo_TemporadaCombo = New CapaUtil.TellaNoEditorCombo
        Me.Codigo_TipoArticulo = New CapaUtil.TellaNoEditorNumerico
        Me.Codigo_TipoArticuloBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.Codigo_TipoArticuloLabel = New System.Windows.Forms.Label
        Me.Codigo_TipoArticuloLabelLookup = New CapaUtil.TellaNoLabelAsociado
        Me.CodigoAlternativoLabel = New System.Windows.Forms.Label
        Me.CodigoAsocLabel = New System.Windows.Forms.Label
        Me.CodigoAsocBono = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoAsocBonoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoAsocBonoLabel = New System.Windows.Forms.Label
        Me.CodigoAsocBonoMto = New CapaUtil.TellaNoBotonMto
        Me.CodigoAsocComentarios = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoAsocFastFood = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoAsocMenu = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoAsocPack = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoAsocPackBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoAsocPackBuscar2 = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoAsocPackReceta = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoAsocPerfilSuplementos = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoAsocPerfilSuplementosBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoAsocPerfilSuplementosBuscarAc = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoAsocSugerencias = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoAsocTipoMenu = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoAsocTratamiento = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoAsocTratamientoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoAsocTratamientoLabel = New System.Windows.Forms.Label
        Me.CodigoAsocTratamientoMto = New CapaUtil.TellaNoBotonMto
        Me.CodigoAuxLabel = New System.Windows.Forms.Label
        Me.CodigoBarrasUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.COdigoBonoLabelLookup = New CapaUtil.TellaNoLabelAsociado
        Me.CodigoProveedor = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoTratamientoLabelLookup = New CapaUtil.TellaNoLabelAsociado
        Me.CodPerfilSuplementos = New CapaUtil.TellaNoGrid
        Me.CodProveedor = New CapaUtil.TellaNoGrid
        Me.CodPvs = New CapaUtil.TellaNoGrid
        Me.CodSubTrf = New CapaUtil.TellaNoGrid
        Me.CodTrf = New CapaUtil.TellaNoGrid
        Me.CodTrfValLin = New CapaUtil.TellaNoGrid
        Me.Color_LetraUltraColorPicker = New CapaUtil.TellaNoEditorColor
        Me.Comentario_Tactil = New CapaUtil.TellaNoEditorNumerico
        Me.Comentario_TactilLabelLookup = New CapaUtil.TellaNoBotonBuscador
        Me.Comentario_TactilLookup = New CapaUtil.TellaNoLabelAsociado
        Me.Comentario_TactilMto = New CapaUtil.TellaNoBotonMto
        Me.Comentario_TipoEntrada1 = New CapaUtil.TellaNoEditorTexto
        Me.Comentario_TipoEntrada1Label = New System.Windows.Forms.Label
        Me.Comentario_TipoEntrada2 = New CapaUtil.TellaNoEditorTexto
        Me.Comentario_TipoEntrada2Label = New System.Windows.Forms.Label
        Me.Comentario_TipoEntrada3 = New CapaUtil.TellaNoEditorTexto
        Me.Comentario_TipoEntrada3Label = New System.Windows.Forms.Label
        Me.ComentariosJalsavelnda = New CapaUtil.TellaNoBotonBuscador
        Me.ComentariosJalsavelndaLookup = New CapaUtil.TellaNoLabelAsociado
        Me.ComentariosJalsavelndaMto = New CapaUtil.TellaNoBotonMto
        Me.ComentariosSyleNex = New CapaUtil.TellaNoBotonBuscador
        Me.ComentariosSyleNexLookup = New CapaUtil.TellaNoLabelAsociado
        Me.ComentariosSyleNexMto = New CapaUtil.TellaNoBotonMto
        Me.ComisionLabel = New System.Windows.Forms.Label
        Me.ConceptoLabel = New System.Windows.Forms.Label
        Me.ConfirmarCheck = New CapaUtil.TellaNoEditorCheck
        Me.ConsumicionLabel = New System.Windows.Forms.Label
        Me.Control_Precios_Albaranes = New CapaUtil.TellaNoEditorCheck
        Me.CosteLabel = New System.Windows.Forms.Label
        Me.Coste_Manual = New CapaUtil.TellaNoEditorNumerico
        Me.Coste_ManualLabel = New System.Windows.Forms.Label
        Me.CostoFinalUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Cuenta_PGC_Compras = New CapaUtil.TellaNoEditorTexto
        Me.Cuenta_PGC_Ventas = New CapaUtil.TellaNoEditorTexto
        Me.DataGridLineasTarifasVenta = New CapaUtil.TellaNoGrid
        Me.Definicion1Label = New System.Windows.Forms.Label
        Me.Definicion2Label = New System.Windows.Forms.Label
        Me.Definicion3Label = New System.Windows.Forms.Label
        Me.DeptoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.DeptoMto = New CapaUtil.TellaNoBotonMto
        Me.Descrip_CoccionUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descrip_ColorUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descrip_CorteUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descrip_Etiqueta_1 = New CapaUtil.TellaNoEditorTexto
        Me.Descrip_Etiqueta_2 = New CapaUtil.TellaNoEditorTexto
        Me.Descrip_Etiqueta_3 = New CapaUtil.TellaNoEditorTexto
        Me.Descrip_Etiqueta_4 = New CapaUtil.TellaNoEditorTexto
        Me.Descrip_Etiqueta_5 = New CapaUtil.TellaNoEditorTexto
        Me.Descrip_Etiqueta_6 = New CapaUtil.TellaNoEditorTexto
        Me.Descrip_PlatoUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descrip_SalsaUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.DescripcionLabel = New System.Windows.Forms.Label
        Me.Descripcion_Abrev_ProductoUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_AbreviadaUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Adicional = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Ampliada = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Ampliada2UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_CocinaUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_CombinadoLabel = New System.Windows.Forms.Label
        Me.Descripcion_CombinadoUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_DisplayUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Etiq_BalanzaUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Graf_Lin_1Label = New System.Windows.Forms.Label
        Me.Descripcion_Graf_Lin_2Label = New System.Windows.Forms.Label
        Me.Descripcion_Graf_Lin_3Label = New System.Windows.Forms.Label
        Me.Descripcion_ProductoUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Proporcion_1UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Proporcion_2Label = New System.Windows.Forms.Label
        Me.Descripcion_Proporcion_2UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Proporcion_3UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Proporcion_4UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Proporcion_5UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Proporcion_6UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Proporcion_7UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Proporcion_8UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Proporcion_9UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_TeclaUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_TicketUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.DescripcionAuxLabel = New System.Windows.Forms.Label
        Me.DescripcionCortaLabel = New System.Windows.Forms.Label
        Me.DescripcionExtraLabel = New System.Windows.Forms.Label
        Me.DescripcionLargaLabel = New System.Windows.Forms.Label
        Me.DescripcionTicketLabel = New System.Windows.Forms.Label
        Me.DescuentoLabel = New System.Windows.Forms.Label
        Me.DescuentoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.DtoLabel = New System.Windows.Forms.Label
        Me.Dto1 = New CapaUtil.TellaNoEditorNumerico
        Me.Dto1Label = New System.Windows.Forms.Label
        Me.Dto2 = New CapaUtil.TellaNoEditorNumerico
        Me.Dto3 = New CapaUtil.TellaNoEditorNumerico
        Me.Dto3Label = New System.Windows.Forms.Label
        Me.Dto4 = New CapaUtil.TellaNoEditorNumerico
        Me.Dto4Label = New System.Windows.Forms.Label
        Me.Dto5 = New CapaUtil.TellaNoEditorNumerico
        Me.Dto5Label = New System.Windows.Forms.Label
        Me.Dto_Rebajas_1 = New CapaUtil.TellaNoEditorNumerico
        Me.Dto_Rebajas_1Label = New System.Windows.Forms.Label
        Me.Dto_Rebajas_2 = New CapaUtil.TellaNoEditorNumerico
        Me.Dto_Rebajas_2Label = New System.Windows.Forms.Label
        Me.Dto_Rebajas_3 = New CapaUtil.TellaNoEditorNumerico
        Me.Dto_Rebajas_3Label = New System.Windows.Forms.Label
        Me.Emitir_Etiqueta = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_CombinadoUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_2UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_3UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_4UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_5UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_6UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_7UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_8UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_9UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Articulo_Vendible_Gestion = New CapaUtil.TellaNoEditorCheck
        Me.Es_Articulo_Vendible_TPV = New CapaUtil.TellaNoEditorCheck
        Me.Es_CombinadoUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Comisionable = New CapaUtil.TellaNoEditorCheck
        Me.Es_Comisionable2Check = New CapaUtil.TellaNoEditorCheck
        Me.Es_Confirmacion_Precio = New CapaUtil.TellaNoEditorCheck
        Me.Es_Confirmacion_Precio2Check = New CapaUtil.TellaNoEditorCheck
        Me.Es_Descripcion_Libre = New CapaUtil.TellaNoEditorCheck
        Me.Es_Descripcion_Libre2Check = New CapaUtil.TellaNoEditorCheck
        Me.Es_EscandalladoUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Guardarropa = New CapaUtil.TellaNoEditorCheck
        Me.Es_MenuUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_No_Avisar2Check = New CapaUtil.TellaNoEditorCheck
        Me.Es_No_Avisar_Si_Precio_O_Uds_Cero = New CapaUtil.TellaNoEditorCheck
        Me.Es_No_Imprimir_Ticket2Check = New CapaUtil.TellaNoEditorCheck
        Me.Es_No_Imprimir_Ticket_Si_Cero = New CapaUtil.TellaNoEditorCheck
        Me.Es_OcultoCheck = New CapaUtil.TellaNoEditorCheck
        Me.Es_OfertaUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Peso = New CapaUtil.TellaNoEditorCheck
        Me.Es_Peso2Check = New CapaUtil.TellaNoEditorCheck
        Me.Es_Precio_AbiertoUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_ProporcionUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Vendible = New CapaUtil.TellaNoEditorCheck
        Me.Es_Vendible2Check = New CapaUtil.TellaNoEditorCheck
        Me.EstadoLabel = New System.Windows.Forms.Label
        Me.FamiliaBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.FamiliaLookup = New CapaUtil.TellaNoLabelAsociado
        Me.FamiliaMto = New CapaUtil.TellaNoBotonMto
        Me.FastFoodBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.FastFoodMto = New CapaUtil.TellaNoBotonMto
        Me.Fecha_Final_Oferta = New CapaUtil.TellaNoEditorFecha
        Me.Fecha_Final_OfertaLabel = New System.Windows.Forms.Label
        Me.Fecha_Inicial_Oferta = New CapaUtil.TellaNoEditorFecha
        Me.Fecha_Inicial_OfertaLabel = New System.Windows.Forms.Label
        Me.ForzarComentarioLibre_SyleNex = New CapaUtil.TellaNoEditorCheck
        Me.GridControlAlergenos = New CapaUtil.TellaNoGrid
        Me.GridControlPerfilSuplementos = New CapaUtil.TellaNoGrid
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.GroupBoxOferta5 = New System.Windows.Forms.GroupBox
        Me.GroupBoxOfertasHOS = New System.Windows.Forms.GroupBox
        Me.Grupo1Label = New System.Windows.Forms.Label
        Me.Grupo2Label = New System.Windows.Forms.Label
        Me.GrupoOpcionesLabel = New System.Windows.Forms.Label
        Me.IGGridAlternativos = New CapaUtil.TellaNoGrid
        Me.IGGridCodigosAlternativos = New CapaUtil.TellaNoGrid
        Me.IGGridStockAlmacenes = New CapaUtil.TellaNoGrid
        Me.IGLineasTarifasPromociones = New CapaUtil.TellaNoGrid
        Me.IGPedidosPendientes = New CapaUtil.TellaNoGrid
        Me.IGTarifaCompras = New CapaUtil.TellaNoGrid
        Me.IGtarifaComprasOfertas = New CapaUtil.TellaNoGrid
        Me.Imagen1Label = New System.Windows.Forms.Label
        Me.Imagen2Label = New System.Windows.Forms.Label
        Me.ImporteLabel = New System.Windows.Forms.Label
        Me.Importe_CompraLabel = New System.Windows.Forms.Label
        Me.Importe_InicialLabel = New System.Windows.Forms.Label
        Me.Importe_InicialTellaNoLabelFormat = New CapaUtil.TellaNoLabelFormat
        Me.Importe_Regalar_Y_PuntosUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Impresora_CocinaUltraOptionSet = New CapaUtil.TellaNoEditorOption
        Me.ImpuestoLabel = New System.Windows.Forms.Label
        Me.ImpuestoIncluido1Check = New CapaUtil.TellaNoEditorCheck
        Me.ImpuestoIncluido2Check = New CapaUtil.TellaNoEditorCheck
        Me.ImpuestoIncluido3Check = New CapaUtil.TellaNoEditorCheck
        Me.ImpuestoIncluido4Check = New CapaUtil.TellaNoEditorCheck
        Me.ImpuestoIncluido5Check = New CapaUtil.TellaNoEditorCheck
        Me.IncidenciaUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.IncluirCheck = New CapaUtil.TellaNoEditorCheck
        Me.InfoLabel = New System.Windows.Forms.Label
        Me.Info_Adicional_1UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Info_Adicional_2UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Info_Adicional_3UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Info_Adicional_4UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Info_Adicional_5UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.InfoExtraLabel = New System.Windows.Forms.Label
        Me.InfoExtra2Label = New System.Windows.Forms.Label
        Me.IVABuscar = New CapaUtil.TellaNoBotonBuscador
        Me.IVALookup = New CapaUtil.TellaNoLabelAsociado
        Me.IVAMto = New CapaUtil.TellaNoBotonMto
        Me.IVA2Buscar = New CapaUtil.TellaNoBotonBuscador
        Me.IVA2Mto = New CapaUtil.TellaNoBotonMto
        Me.IVA_2LabelLookup = New CapaUtil.TellaNoLabelAsociado
        Me.IVAVBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.IVAVLookup = New CapaUtil.TellaNoLabelAsociado
        Me.IVAVMto = New CapaUtil.TellaNoBotonMto
        Me.IxverencionesLabel = New System.Windows.Forms.Label
        Me.Ixverenciones2Label = New System.Windows.Forms.Label
        Me.KeyWords = New CapaUtil.TellaNoEditorTexto
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Lbl_Precio_Por_Unidad = New System.Windows.Forms.Label
        Me.Lbl_Precio_Por_Unidad_1 = New System.Windows.Forms.Label
        Me.Lbl_Precio_Por_Unidad_2 = New System.Windows.Forms.Label
        Me.Lbl_Precio_Por_Unidad_3 = New System.Windows.Forms.Label
        Me.Lbl_Precio_Por_Unidad_4 = New System.Windows.Forms.Label
        Me.LblDescripcion = New System.Windows.Forms.Label
        Me.LblRegimenIVA_Forzado = New System.Windows.Forms.Label
        Me.LblRegimenIVA_ForzadoDos = New System.Windows.Forms.Label
        Me.Libre1 = New CapaUtil.TellaNoEditorCheck
        Me.Lkp_Lote_Trazabilidad_Perfil = New CapaUtil.TellaNoLabelAsociado
        Me.MarcaBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.MargenLabel = New System.Windows.Forms.Label
        Me.Maximo_Articulos_CombinadoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.MensajeLabel = New System.Windows.Forms.Label
        Me.Modelo = New CapaUtil.TellaNoEditorTexto
        Me.ModeloLabel = New System.Windows.Forms.Label
        Me.Modo1Label = New System.Windows.Forms.Label
        Me.Modo2Label = New System.Windows.Forms.Label
        Me.Modo_VentaUltraCombo = New CapaUtil.TellaNoEditorCombo
        Me.ModoOptionSet = New CapaUtil.TellaNoEditorOption
        Me.Motivo_Bloqueo_Compras = New CapaUtil.TellaNoEditorTexto
        Me.Motivo_Bloqueo_ComprasLabel = New System.Windows.Forms.Label
        Me.Motivo_Bloqueo_VentasLabel = New System.Windows.Forms.Label
        Me.Mto_Lote_Trazabilidad_Perfil = New CapaUtil.TellaNoBotonMto
        Me.MtoConfigGuardarropa = New CapaUtil.TellaNoBotonMto
        Me.MtoIVA_Venta = New CapaUtil.TellaNoBotonMto
        Me.MtoMarca = New CapaUtil.TellaNoBotonMto
        Me.MtoTemporada = New CapaUtil.TellaNoBotonMto
        Me.MtoTipoArticulo = New CapaUtil.TellaNoBotonMto
        Me.Multiplo_RedondeoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.NO_VenderComoInvitacion = New CapaUtil.TellaNoEditorCheck
        Me.NoAplicarCheck = New CapaUtil.TellaNoEditorCheck
        Me.Nombre1Label = New System.Windows.Forms.Label
        Me.Nombre2Label = New System.Windows.Forms.Label
        Me.Nombre_Definicion1Label = New System.Windows.Forms.Label
        Me.Nombre_DefinicionTyC_1 = New CapaUtil.TellaNoEditorTexto
        Me.Nombre_DefinicionTyC_2 = New CapaUtil.TellaNoEditorTexto
        Me.Nombre_DefinicionTyC_3 = New CapaUtil.TellaNoEditorTexto
        Me.Nombre_Proveedor_HabitualUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Nota1Label = New System.Windows.Forms.Label
        Me.Nota2Label = New System.Windows.Forms.Label
        Me.NOUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Num_Impresiones_Guardarropa = New CapaUtil.TellaNoEditorNumerico
        Me.NumeroLabel = New System.Windows.Forms.Label
        Me.Numero_Consumiciones_Entrada = New CapaUtil.TellaNoEditorNumerico
        Me.Numero_Consumiciones_EntradaLabel = New System.Windows.Forms.Label
        Me.Numero_Prendas = New CapaUtil.TellaNoEditorNumerico
        Me.Numero_PrendasLabel = New System.Windows.Forms.Label
        Me.Numero_VisibleUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Obligatoriedad_CombinadoUltraOptionSet = New CapaUtil.TellaNoEditorOption
        Me.ObservacionesLabel = New System.Windows.Forms.Label
        Me.Observaciones_FacturLabel = New System.Windows.Forms.Label
        Me.Oferta1_Dto = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta1_DtoLabel = New System.Windows.Forms.Label
        Me.Oferta1_Precio = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta1_PrecioLabel = New System.Windows.Forms.Label
        Me.Oferta2_Cada_x_Uds = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta2_Cada_x_UdsLabel = New System.Windows.Forms.Label
        Me.Oferta2_Cada_x_UdsHOSLabel = New System.Windows.Forms.Label
        Me.Oferta2_Dep_Regalo = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta2_Dep_RegaloBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.Oferta2_Dep_RegaloLabel = New System.Windows.Forms.Label
        Me.Oferta2_Dep_RegaloHOSLabel = New System.Windows.Forms.Label
        Me.Oferta2_Dep_RegaloLookupLabel = New CapaUtil.TellaNoLabelAsociado
        Me.Oferta2_Descrip_Regalo = New CapaUtil.TellaNoEditorTexto
        Me.Oferta2_Descrip_RegaloLabel = New System.Windows.Forms.Label
        Me.Oferta2_Descrip_RegaloHOSLabel = New System.Windows.Forms.Label
        Me.Oferta2_Plu_Regalo = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta2_Plu_RegaloBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.Oferta2_Plu_RegaloLabel = New System.Windows.Forms.Label
        Me.Oferta2_Plu_RegaloLookupLabel = New CapaUtil.TellaNoLabelAsociado
        Me.Oferta2_x_Uds_Regalo = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta2_x_Uds_RegaloLabel = New System.Windows.Forms.Label
        Me.Oferta2_x_Uds_RegaloHOSLabel = New System.Windows.Forms.Label
        Me.Oferta3_Precio_Primeras = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta3_Precio_Siguientes = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta3_Precio_SiguientesLabel = New System.Windows.Forms.Label
        Me.Oferta3_Primeras_x_Uds = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta3_Primeras_x_UdsLabel = New System.Windows.Forms.Label
        Me.Oferta3_Siguientes_x_Uds = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta3_Siguientes_x_UdsLabel = New System.Windows.Forms.Label
        Me.Oferta3_TipoPrecio_Primeras = New CapaUtil.TellaNoEditorOption
        Me.Oferta4_Cada_x_Uds = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta4_Cada_x_UdsLabel = New System.Windows.Forms.Label
        Me.Oferta4_Precio = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Cantidad_1Label = New System.Windows.Forms.Label
        Me.Oferta5_Cantidad_3Label = New System.Windows.Forms.Label
        Me.Oferta5_Cantidad_4Label = New System.Windows.Forms.Label
        Me.Oferta5_Descuento_1 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Descuento_1Label = New System.Windows.Forms.Label
        Me.Oferta5_Descuento_2 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Descuento_3 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Descuento_3Label = New System.Windows.Forms.Label
        Me.Oferta5_Descuento_4 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Descuento_4Label = New System.Windows.Forms.Label
        Me.Oferta5_Desde_x_Uds_1 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Desde_x_Uds_2 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Desde_x_Uds_3 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Desde_x_Uds_4 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Hasta_x_Uds_1 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Hasta_x_Uds_2 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Hasta_x_Uds_3 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Hasta_x_Uds_4 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Importe_1Label = New System.Windows.Forms.Label
        Me.Oferta5_Importe_3Label = New System.Windows.Forms.Label
        Me.Oferta5_Importe_4Label = New System.Windows.Forms.Label
        Me.Oferta5_Precio_1 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Precio_1Label = New System.Windows.Forms.Label
        Me.Oferta5_Precio_2 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Precio_3 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Precio_3Label = New System.Windows.Forms.Label
        Me.Oferta5_Precio_4 = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta5_Precio_4Label = New System.Windows.Forms.Label
        Me.Oferta6_Activa = New CapaUtil.TellaNoEditorCheck
        Me.Oferta6_Cada_x_Uds = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta6_Descrip_Regalo = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta6_Plu_Regalo = New CapaUtil.TellaNoEditorNumerico
        Me.Oferta6_x_Uds_Regalo = New CapaUtil.TellaNoEditorNumerico
        Me.Opcion_Impresion_Consumiciones = New CapaUtil.TellaNoEditorOption
        Me.Opcion_Impresion_Entradas = New CapaUtil.TellaNoEditorOption
        Me.OrdenLabel = New System.Windows.Forms.Label
        Me.PackMto = New CapaUtil.TellaNoBotonMto
        Me.PackMto2 = New CapaUtil.TellaNoBotonMto
        Me.Pantalla1Label = New System.Windows.Forms.Label
        Me.Pantalla2Label = New System.Windows.Forms.Label
        Me.Pantalla3Label = New System.Windows.Forms.Label
        Me.PantallaOptionSet = New CapaUtil.TellaNoEditorOption
        Me.PApoyo_Tactil_SetaBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.PApoyo_Tactil_SetaLabelLookup = New CapaUtil.TellaNoLabelAsociado
        Me.PApoyo_Tactil_SetaMantenimiento = New CapaUtil.TellaNoBotonMto
        Me.PApoyo_Tactil_SetaMaxiPantalla = New CapaUtil.TellaNoEditorNumerico
        Me.PedidoLabel = New System.Windows.Forms.Label
        Me.Pedir_Relaciones_Publicas = New CapaUtil.TellaNoEditorCheck
        Me.PedirComentarioCombo = New CapaUtil.TellaNoEditorCombo
        Me.PedirDatoCheck = New CapaUtil.TellaNoEditorCheck
        Me.Perfil_ComentariosUltraCombo = New CapaUtil.TellaNoEditorCombo
        Me.Perfil_SuplementosUltraCombo = New CapaUtil.TellaNoEditorCombo
        Me.PerfilComentarios_Jalsavelnda = New CapaUtil.TellaNoEditorNumerico
        Me.PerfilComentarios_SyleNex = New CapaUtil.TellaNoEditorNumerico
        Me.PerfilSuplementosMto = New CapaUtil.TellaNoBotonMto
        Me.PerfilSuplementos_Jalsavelnda = New CapaUtil.TellaNoEditorNumerico
        Me.PerfilSuplementosMtoAc = New CapaUtil.TellaNoBotonMto
        Me.PesoLabel = New System.Windows.Forms.Label
        Me.PLU_Descontar_Proporcion_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PLU_Descontar_Proporcion_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PLU_Descontar_Proporcion_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PLU_Descontar_Proporcion_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PLU_Descontar_Proporcion_6UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PLU_Descontar_Proporcion_7UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PLU_Descontar_Proporcion_8UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PLU_Descontar_Proporcion_9UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PMCLabel = New System.Windows.Forms.Label
        Me.Por_Comision1 = New CapaUtil.TellaNoEditorNumerico
        Me.Por_Comision1Label = New System.Windows.Forms.Label
        Me.Por_Comision1Label1 = New System.Windows.Forms.Label
        Me.Por_Comision1UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Por_Comision2 = New CapaUtil.TellaNoEditorNumerico
        Me.Por_Comision2Label = New System.Windows.Forms.Label
        Me.Por_Comision2Label1 = New System.Windows.Forms.Label
        Me.Por_Comision2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Por_Comision3 = New CapaUtil.TellaNoEditorNumerico
        Me.Por_Comision3Label = New System.Windows.Forms.Label
        Me.Por_Comision3Label1 = New System.Windows.Forms.Label
        Me.Por_Comision3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Por_Comision4 = New CapaUtil.TellaNoEditorNumerico
        Me.Por_Comision4Label = New System.Windows.Forms.Label
        Me.Por_Comision4Label1 = New System.Windows.Forms.Label
        Me.Por_Comision4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Por_Comision5 = New CapaUtil.TellaNoEditorNumerico
        Me.Por_Comision5Label = New System.Windows.Forms.Label
        Me.Por_Comision5Label1 = New System.Windows.Forms.Label
        Me.Por_Comision5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Por_Increm_Precio_1Label = New System.Windows.Forms.Label
        Me.Por_Increm_Precio_2Label = New System.Windows.Forms.Label
        Me.Por_Increm_Precio_3Label = New System.Windows.Forms.Label
        Me.Por_Increm_Precio_4Label = New System.Windows.Forms.Label
        Me.Por_Increm_Precio_5Label = New System.Windows.Forms.Label
        Me.Precio_Modificable = New CapaUtil.TellaNoEditorCheck
        Me.Precio_ModificableTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck
        Me.Precio_Rebajas_1 = New CapaUtil.TellaNoEditorNumerico
        Me.Precio_Rebajas_1Label = New System.Windows.Forms.Label
        Me.Precio_Rebajas_2 = New CapaUtil.TellaNoEditorNumerico
        Me.Precio_Rebajas_2Label = New System.Windows.Forms.Label
        Me.Precio_Rebajas_3 = New CapaUtil.TellaNoEditorNumerico
        Me.Precio_Rebajas_3Label = New System.Windows.Forms.Label
        Me.Precio_Ud_SuperiorUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Precio_Venta_Ud_SuperiorLabel = New System.Windows.Forms.Label
        Me.PrecioTarifa1Label = New System.Windows.Forms.Label
        Me.PrecioTarifa10Label = New System.Windows.Forms.Label
        Me.PrecioTarifa11Label = New System.Windows.Forms.Label
        Me.PrecioTarifa12Label = New System.Windows.Forms.Label
        Me.PrecioTarifa2Label = New System.Windows.Forms.Label
        Me.PrecioTarifa3Label = New System.Windows.Forms.Label
        Me.PrecioTarifa4Label = New System.Windows.Forms.Label
        Me.PrecioTarifa5Label = New System.Windows.Forms.Label
        Me.PrecioTarifa6Label = New System.Windows.Forms.Label
        Me.PrecioTarifa7Label = New System.Windows.Forms.Label
        Me.PrecioTarifa8Label = New System.Windows.Forms.Label
        Me.PrecioTarifa9Label = New System.Windows.Forms.Label
        Me.Prefijo_Texto_Oferta = New CapaUtil.TellaNoEditorTexto
        Me.PriraRex = New CapaUtil.TellaNoBotonMto
        Me.Producto_Outlet = New CapaUtil.TellaNoEditorCheck
        Me.Producto_Servicio = New CapaUtil.TellaNoEditorOption
        Me.Producto_Servicio2 = New CapaUtil.TellaNoEditorOption
        Me.PromocionUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Proporcion_Ud_SuperiorUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.ProporcionesLabel = New System.Windows.Forms.Label
        Me.ProveedorBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.ProveedorLookup = New CapaUtil.TellaNoLabelAsociado
        Me.ProveedorMto = New CapaUtil.TellaNoBotonMto
        Me.Proveedor_HabitualUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.PuntosLabel = New System.Windows.Forms.Label
        Me.Puntos1Label = New System.Windows.Forms.Label
        Me.Puntos_CanjeUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Puntos_ExtraLabel = New System.Windows.Forms.Label
        Me.Puntos_Necesarios_Articulo_RegaloLabel = New System.Windows.Forms.Label
        Me.Puntos_Regalar_Y_PuntosLabel = New System.Windows.Forms.Label
        Me.Puntos_Regalar_Y_PuntosUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Puntos_RegalarUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PuntosRegaloLabel = New System.Windows.Forms.Label
        Me.PuntoVerde_Importe = New CapaUtil.TellaNoEditorNumerico
        Me.PuntoVerde_ImporteLabel = New System.Windows.Forms.Label
        Me.PuntoVerde_Importe2Label = New System.Windows.Forms.Label
        Me.PuntoVerde_IncluirEnElPrecio = New CapaUtil.TellaNoEditorCheck
        Me.PuntoVerde_Por_Importe_Porcentaje = New CapaUtil.TellaNoEditorOption
        Me.PuntoVerde_Porcentaje = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1Label = New System.Windows.Forms.Label
        Me.PVP1_CombinadoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_2Label = New System.Windows.Forms.Label
        Me.PVP1_Proporcion_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_6UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_7UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_8UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_9UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Suplemento_CombinadoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1SinIVAUltraMaskedEditor = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2Label = New System.Windows.Forms.Label
        Me.PVP2_CombinadoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_6UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_7UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_8UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_9UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Suplemento_CombinadoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3Label = New System.Windows.Forms.Label
        Me.PVP3_CombinadoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3_Proporcion_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3_Proporcion_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3_Proporcion_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3_Proporcion_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3_Proporcion_6UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3_Proporcion_7UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3_Proporcion_8UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3_Proporcion_9UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3_Suplemento_CombinadoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4Label = New System.Windows.Forms.Label
        Me.PVP4_CombinadoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4_Proporcion_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4_Proporcion_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4_Proporcion_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4_Proporcion_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4_Proporcion_6UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4_Proporcion_7UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4_Proporcion_8UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4_Proporcion_9UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4_Suplemento_CombinadoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5Label = New System.Windows.Forms.Label
        Me.PVP5_CombinadoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5_Proporcion_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5_Proporcion_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5_Proporcion_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5_Proporcion_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5_Proporcion_6UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5_Proporcion_7UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5_Proporcion_8UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5_Proporcion_9UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5_Suplemento_CombinadoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Rango1Label = New System.Windows.Forms.Label
        Me.Rango2Label = New System.Windows.Forms.Label
        Me.ReferenciaLabel = New System.Windows.Forms.Label
        Me.RubricaUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.RutaGrafico_SyleNexTellaNoLabelAsociado = New CapaUtil.TellaNoLabelAsociado
        Me.SDO_Aplicar_x_Unidades = New CapaUtil.TellaNoEditorNumerico
        Me.SDO_Aplicar_x_UnidadesLabel = New System.Windows.Forms.Label
        Me.SDO_Depar_Aplicar = New CapaUtil.TellaNoEditorNumerico
        Me.SDO_Depar_AplicarBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.SDO_Depar_AplicarLabelLookup = New CapaUtil.TellaNoLabelAsociado
        Me.SDO_Depar_Aplicar_Promo = New CapaUtil.TellaNoEditorNumerico
        Me.SDO_Depar_Aplicar_PromoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.SDO_Depar_Aplicar_PromoLookupLabel = New CapaUtil.TellaNoLabelAsociado
        Me.SDO_Depar_AplicarMantenimiento = New CapaUtil.TellaNoBotonMto
        Me.SDO_Desc_Texto_Oferta = New CapaUtil.TellaNoEditorTexto
        Me.SDO_Desc_Texto_OfertaLabel = New System.Windows.Forms.Label
        Me.SDO_Plu_Aplicar = New CapaUtil.TellaNoEditorNumerico
        Me.SDO_Por_Cada_Unidad = New CapaUtil.TellaNoEditorNumerico
        Me.SDO_Por_Cada_UnidadLabel = New System.Windows.Forms.Label
        Me.SDO_Tipo_Aplicar = New CapaUtil.TellaNoEditorOption
        Me.SDO_Tipo_Precio_Aplicar = New CapaUtil.TellaNoEditorNumerico
        Me.SDO_Tipo_Precio_AplicarLabel = New System.Windows.Forms.Label
        Me.SDODEptoMto = New CapaUtil.TellaNoBotonMto
        Me.SubfamBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.SubFamiliaLookup = New CapaUtil.TellaNoLabelAsociado
        Me.SugerenciasMto = New CapaUtil.TellaNoBotonMto
        Me.Sumar_Restar_AlFinal = New CapaUtil.TellaNoEditorNumerico
        Me.Sumar_Restar_AlFinalLabel = New System.Windows.Forms.Label
        Me.TaraLabel = New System.Windows.Forms.Label
        Me.Tarifa1Label = New System.Windows.Forms.Label
        Me.Tarifa2Label = New System.Windows.Forms.Label
        Me.Tarifa4Label = New System.Windows.Forms.Label
        Me.TellaNoPAFN = New CapaUtil.TellaNoLabelFormat
        Me.TellaNoPMP = New CapaUtil.TellaNoLabelFormat
        Me.TellaNoPMS = New CapaUtil.TellaNoLabelFormat
        Me.TellaNoTCU = New CapaUtil.TellaNoLabelFormat
        Me.TellaNoUCUPC = New CapaUtil.TellaNoLabelFormat
        Me.tellanoVariaciones2Grid = New CapaUtil.TellaNoGrid
        Me.tellanoVariaciones3Grid = New CapaUtil.TellaNoGrid
        Me.tellanoVariacionesGrid = New CapaUtil.TellaNoGrid
        Me.Temporada = New CapaUtil.TellaNoEditorTexto
        Me.TemporadaBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.TemporadaLabelLookup = New CapaUtil.TellaNoLabelAsociado
        Me.TextoUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Tipo1Label = New System.Windows.Forms.Label
        Me.Tipo2Label = New System.Windows.Forms.Label
        Me.Tipo_Asociacion_CombinadoUltraOptionSet = New CapaUtil.TellaNoEditorOption
        Me.Tipo_CosteUltraOptionSet = New CapaUtil.TellaNoEditorOption
        Me.Tipo_Envase_UnidadUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Tipo_Impresion_CocinaUltraOptionSet = New CapaUtil.TellaNoEditorOption
        Me.Tipo_Oferta_Activa = New CapaUtil.TellaNoEditorOption
        Me.Tipo_Oferta_ActivaHOS = New CapaUtil.TellaNoEditorOption
        Me.Tipo_Precio_Consumicion = New CapaUtil.TellaNoEditorNumerico
        Me.Tipo_Precio_ConsumicionLabel = New System.Windows.Forms.Label
        Me.Tipo_RedondeoUltraOptionSet = New CapaUtil.TellaNoEditorOption
        Me.Tipo_ServicioUltraOptionSet = New CapaUtil.TellaNoEditorOption
        Me.TipoImpuesto1Label = New System.Windows.Forms.Label
        Me.TipoImpuesto2Label = New System.Windows.Forms.Label
        Me.TipoMenuBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.TipoMenuMto = New CapaUtil.TellaNoBotonMto
        Me.TipoPrecioLabel = New System.Windows.Forms.Label
        Me.TipoProductoLabel = New System.Windows.Forms.Label
        Me.TipoProducto2Label = New System.Windows.Forms.Label
        Me.TipoVentaLabel = New System.Windows.Forms.Label
        Me.TituloOferta1Label = New System.Windows.Forms.Label
        Me.TituloOferta2Label = New System.Windows.Forms.Label
        Me.TituloOferta2HOSLabel = New System.Windows.Forms.Label
        Me.TituloOferta3Label = New System.Windows.Forms.Label
        Me.TituloOferta4Label = New System.Windows.Forms.Label
        Me.Total_Escandallo_A_UPCCMtoLabelFormat = New CapaUtil.TellaNoLabelFormat
        Me.Trazabilidad_TPV_TellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck
        Me.UbicacionLabel = New System.Windows.Forms.Label
        Me.UdsLabel = New System.Windows.Forms.Label
        Me.Uds_CompraLabel = New System.Windows.Forms.Label
        Me.Uds_EscandalladasLabel = New System.Windows.Forms.Label
        Me.Uds_VentaLabel = New System.Windows.Forms.Label
        Me.ULote_Trazabilidad_Origen = New CapaUtil.TellaNoEditorNumerico
        Me.Unidades1Label = New System.Windows.Forms.Label
        Me.Unidades2Label = New System.Windows.Forms.Label
        Me.Unidades3Label = New System.Windows.Forms.Label
        Me.Unidades_EnvaseUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Unidades_MinimasUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Unidades_MultiploUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.UPCCMtoLabelFormat = New CapaUtil.TellaNoLabelFormat
        Me.Updated_PPV = New CapaUtil.TellaNoEditorCheck
        Me.WebLabel = New System.Windows.Forms.Label
        Me.DsArticulos = New CapaDatos.DsArticulos
        Me.ArticulosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FichaTabControlPage1.SuspendLayout()
        Me.FichaTabControlPage2.SuspendLayout()
        Me.FichaTabControlPage3.SuspendLayout()
        Me.FichaTabControlPage4.SuspendLayout()
        Me.FichaTabControlPage5.SuspendLayout()
        Me.FichaTabControlPage6.SuspendLayout()
        Me.FichaTabControlPage7.SuspendLayout()
        Me.GeneralTabControlPage1.SuspendLayout()
        Me.GeneralTabControlPage2.SuspendLayout()
        Me.GeneralTabControlPage3.SuspendLayout()
        Me.GeneralTabControlPage4.SuspendLayout()
        Me.GeneralTabControlPage5.SuspendLayout()
        Me.GeneralTabControlPage6.SuspendLayout()
        Me.GeneralTabControlPage7.SuspendLayout()
        Me.SeccionesTabControlPage1.SuspendLayout()
        Me.SeccionesTabControlPage2.SuspendLayout()
        Me.SeccionesTabControlPage3.SuspendLayout()
        Me.SeccionesTabControlPage4.SuspendLayout()
        Me.SeccionesTabControlPage5.SuspendLayout()
        Me.SeccionesTabControlPage6.SuspendLayout()
        Me.SeccionesTabControlPage7.SuspendLayout()
        Me.SeccionesTabControlPage8.SuspendLayout()
        Me.SeccionesTabControlPage9.SuspendLayout()
        Me.SeccionesTabControlPage10.SuspendLayout()
        Me.SeccionesTabControlPage11.SuspendLayout()
        Me.SeccionesTabControlPage12.SuspendLayout()
        Me.SeccionesTabControlPage13.SuspendLayout()
        Me.ComprasTabControlPage1.SuspendLayout()
        Me.ComprasTabControlPage2.SuspendLayout()
        Me.ProveedoresTabControlPage1.SuspendLayout()
        Me.ProveedoresTabControlPage2.SuspendLayout()
        Me.LineasTabControlPage1.SuspendLayout()
        Me.DetalleTabControlPage1.SuspendLayout()
        CType(Me.FichaTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeccionesTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComprasTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProveedoresTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineasTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetalleTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodAlergias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodAlm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodAux, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodCombinacionesTyC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodDefinicionTyC_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodDefinicionTyC_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodDefinicionTyC_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodPerfilSuplementos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodPvs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodSubTrf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodTrf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodTrfValLin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridLineasTarifasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlAlergenos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlPerfilSuplementos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IGGridAlternativos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IGGridCodigosAlternativos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IGGridStockAlmacenes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IGLineasTarifasPromociones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IGPedidosPendientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IGTarifaCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IGtarifaComprasOfertas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tellanoVariaciones2Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tellanoVariaciones3Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tellanoVariacionesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FichaTabControl
        '
        Me.FichaTabControl.Controls.Add(Me.FichaTabControlSharedPage)
        Me.FichaTabControl.Controls.Add(Me.FichaTabControlPage1)
        Me.FichaTabControl.Controls.Add(Me.FichaTabControlPage2)
        Me.FichaTabControl.Controls.Add(Me.FichaTabControlPage3)
        Me.FichaTabControl.Controls.Add(Me.FichaTabControlPage4)
        Me.FichaTabControl.Controls.Add(Me.FichaTabControlPage5)
        Me.FichaTabControl.Controls.Add(Me.FichaTabControlPage6)
        Me.FichaTabControl.Controls.Add(Me.FichaTabControlPage7)
        Me.FichaTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FichaTabControl.Location = New System.Drawing.Point(0, 0)
        Me.FichaTabControl.Name = "FichaTabControl"
        Me.FichaTabControl.SharedControlsPage = Me.FichaTabControlSharedPage
        Me.FichaTabControl.Size = New System.Drawing.Size(980, 680)
        Me.FichaTabControl.TabIndex = 0
        UltraTab1.Key = "Ficha1"
        UltraTab1.TabPage = Me.FichaTabControlPage1
        UltraTab1.Text = "Ficha1"
        UltraTab2.Key = "Ficha2"
        UltraTab2.TabPage = Me.FichaTabControlPage2
        UltraTab2.Text = "Ficha2"
        UltraTab3.Key = "Ficha3"
        UltraTab3.TabPage = Me.FichaTabControlPage3
        UltraTab3.Text = "Ficha3"
        UltraTab4.Key = "Ficha4"
        UltraTab4.TabPage = Me.FichaTabControlPage4
        UltraTab4.Text = "Ficha4"
        UltraTab5.Key = "Ficha5"
        UltraTab5.TabPage = Me.FichaTabControlPage5
        UltraTab5.Text = "Ficha5"
        UltraTab6.Key = "Ficha6"
        UltraTab6.TabPage = Me.FichaTabControlPage6
        UltraTab6.Text = "Ficha6"
        UltraTab7.Key = "Ficha7"
        UltraTab7.TabPage = Me.FichaTabControlPage7
        UltraTab7.Text = "Ficha7"
        Me.FichaTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7})
        '
        'FichaTabControlSharedPage
        '
        Me.FichaTabControlSharedPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.FichaTabControlSharedPage.Name = "FichaTabControlSharedPage"
        Me.FichaTabControlSharedPage.Size = New System.Drawing.Size(976, 654)
        '
        'FichaTabControlPage1
        '
        Me.FichaTabControlPage1.Controls.Add(Me.GeneralTabControl)
        Me.FichaTabControlPage1.Location = New System.Drawing.Point(1, 22)
        Me.FichaTabControlPage1.Name = "FichaTabControlPage1"
        Me.FichaTabControlPage1.Size = New System.Drawing.Size(976, 654)
        '
        'FichaTabControlPage2
        '
        Me.FichaTabControlPage2.Controls.Add(Me.SeccionesTabControl)
        Me.FichaTabControlPage2.Location = New System.Drawing.Point(1, 22)
        Me.FichaTabControlPage2.Name = "FichaTabControlPage2"
        Me.FichaTabControlPage2.Size = New System.Drawing.Size(976, 654)
        '
        'FichaTabControlPage3
        '
        Me.FichaTabControlPage3.Controls.Add(Me.ComprasTabControl)
        Me.FichaTabControlPage3.Location = New System.Drawing.Point(1, 22)
        Me.FichaTabControlPage3.Name = "FichaTabControlPage3"
        Me.FichaTabControlPage3.Size = New System.Drawing.Size(976, 654)
        '
        'FichaTabControlPage4
        '
        Me.FichaTabControlPage4.Controls.Add(Me.ProveedoresTabControl)
        Me.FichaTabControlPage4.Location = New System.Drawing.Point(1, 22)
        Me.FichaTabControlPage4.Name = "FichaTabControlPage4"
        Me.FichaTabControlPage4.Size = New System.Drawing.Size(976, 654)
        '
        'FichaTabControlPage5
        '
        Me.FichaTabControlPage5.Controls.Add(Me.LineasTabControl)
        Me.FichaTabControlPage5.Location = New System.Drawing.Point(1, 22)
        Me.FichaTabControlPage5.Name = "FichaTabControlPage5"
        Me.FichaTabControlPage5.Size = New System.Drawing.Size(976, 654)
        '
        'FichaTabControlPage6
        '
        Me.FichaTabControlPage6.Controls.Add(Me.DetalleTabControl)
        Me.FichaTabControlPage6.Location = New System.Drawing.Point(1, 22)
        Me.FichaTabControlPage6.Name = "FichaTabControlPage6"
        Me.FichaTabControlPage6.Size = New System.Drawing.Size(976, 654)
        '
        'FichaTabControlPage7
        '
        Me.FichaTabControlPage7.Controls.Add(Me.CodAlergias)
        Me.FichaTabControlPage7.Location = New System.Drawing.Point(1, 22)
        Me.FichaTabControlPage7.Name = "FichaTabControlPage7"
        Me.FichaTabControlPage7.Size = New System.Drawing.Size(976, 654)
        '
        'GeneralTabControl
        '
        Me.GeneralTabControl.Controls.Add(Me.GeneralTabControlSharedPage)
        Me.GeneralTabControl.Controls.Add(Me.GeneralTabControlPage1)
        Me.GeneralTabControl.Controls.Add(Me.GeneralTabControlPage2)
        Me.GeneralTabControl.Controls.Add(Me.GeneralTabControlPage3)
        Me.GeneralTabControl.Controls.Add(Me.GeneralTabControlPage4)
        Me.GeneralTabControl.Controls.Add(Me.GeneralTabControlPage5)
        Me.GeneralTabControl.Controls.Add(Me.GeneralTabControlPage6)
        Me.GeneralTabControl.Controls.Add(Me.GeneralTabControlPage7)
        Me.GeneralTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GeneralTabControl.Location = New System.Drawing.Point(0, 0)
        Me.GeneralTabControl.Name = "GeneralTabControl"
        Me.GeneralTabControl.SharedControlsPage = Me.GeneralTabControlSharedPage
        Me.GeneralTabControl.Size = New System.Drawing.Size(980, 680)
        Me.GeneralTabControl.TabIndex = 1
        UltraTab8.Key = "General1"
        UltraTab8.TabPage = Me.GeneralTabControlPage1
        UltraTab8.Text = "General1"
        UltraTab9.Key = "General2"
        UltraTab9.TabPage = Me.GeneralTabControlPage2
        UltraTab9.Text = "General2"
        UltraTab10.Key = "General3"
        UltraTab10.TabPage = Me.GeneralTabControlPage3
        UltraTab10.Text = "General3"
        UltraTab11.Key = "General4"
        UltraTab11.TabPage = Me.GeneralTabControlPage4
        UltraTab11.Text = "General4"
        UltraTab12.Key = "General5"
        UltraTab12.TabPage = Me.GeneralTabControlPage5
        UltraTab12.Text = "General5"
        UltraTab13.Key = "General6"
        UltraTab13.TabPage = Me.GeneralTabControlPage6
        UltraTab13.Text = "General6"
        UltraTab14.Key = "General7"
        UltraTab14.TabPage = Me.GeneralTabControlPage7
        UltraTab14.Text = "General7"
        Me.GeneralTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab8, UltraTab9, UltraTab10, UltraTab11, UltraTab12, UltraTab13, UltraTab14})
        '
        'GeneralTabControlSharedPage
        '
        Me.GeneralTabControlSharedPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.GeneralTabControlSharedPage.Name = "GeneralTabControlSharedPage"
        Me.GeneralTabControlSharedPage.Size = New System.Drawing.Size(976, 654)
        '
        'GeneralTabControlPage1
        '
        Me.GeneralTabControlPage1.AutoScroll = True
        Me.GeneralTabControlPage1.Controls.Add(Me.Label1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label4)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label5)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label6)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label7)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label8)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label9)
        Me.GeneralTabControlPage1.Controls.Add(Me.AccionLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Accion10Button)
        Me.GeneralTabControlPage1.Controls.Add(Me.Accion11Button)
        Me.GeneralTabControlPage1.Controls.Add(Me.Accion1Button)
        Me.GeneralTabControlPage1.Controls.Add(Me.Accion2Button)
        Me.GeneralTabControlPage1.Controls.Add(Me.Accion3Button)
        Me.GeneralTabControlPage1.Controls.Add(Me.Accion4Button)
        Me.GeneralTabControlPage1.Controls.Add(Me.Accion5Button)
        Me.GeneralTabControlPage1.Controls.Add(Me.Accion6Button)
        Me.GeneralTabControlPage1.Controls.Add(Me.Accion7Button)
        Me.GeneralTabControlPage1.Controls.Add(Me.Accion8Button)
        Me.GeneralTabControlPage1.Controls.Add(Me.Accion9Button)
        Me.GeneralTabControlPage1.Controls.Add(Me.Activar_Coste_Manual_En_Ventas)
        Me.GeneralTabControlPage1.Controls.Add(Me.Activar_Coste_ManualCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.Activar_DefinicionTyC_1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Activar_DefinicionTyC_2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Activar_DefinicionTyC_3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Activar_OpcionCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.Acumula_PuntosUltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.ADevolucionUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Adulto_Menos)
        Me.GeneralTabControlPage1.Controls.Add(Me.AlergenosLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.AplicarLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Aplicar_Precio_PorTyc)
        Me.GeneralTabControlPage1.Controls.Add(Me.Aplicar_RedondeoUltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.AplicarDtosDelArticuloEn_Combinados)
        Me.GeneralTabControlPage1.Controls.Add(Me.AplicarDtosDelArticuloEn_Proporciones)
        Me.GeneralTabControlPage1.Controls.Add(Me.AplicarDtosDelArticuloEn_Tyc)
        Me.GeneralTabControlPage1.Controls.Add(Me.AplicarPrecioCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.Art10Buscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Art2Buscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Art3Buscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Art4Buscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Art5Buscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Art7Buscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Art8Buscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Art9Buscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Articulo_Apto_Menores)
        Me.GeneralTabControlPage1.Controls.Add(Me.Articulo_Con_Alergias)
        Me.GeneralTabControlPage1.Controls.Add(Me.Articulo_Con_Num_Serie)
        Me.GeneralTabControlPage1.Controls.Add(Me.Articulo_ConRebajas)
        Me.GeneralTabControlPage1.Controls.Add(Me.Articulo_Entrada)
        Me.GeneralTabControlPage1.Controls.Add(Me.Articulo_InactivoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Articulo_RebajadoUltraCombo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Articulo_TrazabilidadLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Articulo_TyC)
        Me.GeneralTabControlPage1.Controls.Add(Me.Articulo_Web)
        Me.GeneralTabControlPage1.Controls.Add(Me.ArticuloDestacable_Web)
        Me.GeneralTabControlPage1.Controls.Add(Me.ArticuloGrupoCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.ArticuloOpcionCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.ArticuloVentaCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.Asociar1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Asociar2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.AvisoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Aviso2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Bloqueo_Compras)
        Me.GeneralTabControlPage1.Controls.Add(Me.Bloqueo_Ventas)
        Me.GeneralTabControlPage1.Controls.Add(Me.BloqueoCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.BloqueoUltraCombo)
        Me.GeneralTabControlPage1.Controls.Add(Me.BuscarDepartamento1)
        Me.GeneralTabControlPage1.Controls.Add(Me.BuscarLotesPerfiles)
        Me.GeneralTabControlPage1.Controls.Add(Me.BuscarPlu1)
        Me.GeneralTabControlPage1.Controls.Add(Me.CADepartamento)
        Me.GeneralTabControlPage1.Controls.Add(Me.CaFastFood)
        Me.GeneralTabControlPage1.Controls.Add(Me.Calculo1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Calculo2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.CalculoTotalesProporcionGroupBox)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cambiar_Precio_Si_Result_Mayor_ActualUltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cambiar_PVP_Entrar_AlbaCUltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.CaMenu)
        Me.GeneralTabControlPage1.Controls.Add(Me.Campo1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Campo2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Canjeable_PuntosUltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cantidad_Descontar_Proporcion_2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cantidad_Descontar_Proporcion_2UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cantidad_Descontar_Proporcion_3UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cantidad_Descontar_Proporcion_4UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cantidad_Descontar_Proporcion_5UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cantidad_Descontar_Proporcion_6UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cantidad_Descontar_Proporcion_7UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cantidad_Descontar_Proporcion_8UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cantidad_Descontar_Proporcion_9UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.CaPack)
        Me.GeneralTabControlPage1.Controls.Add(Me.CaPack2)
        Me.GeneralTabControlPage1.Controls.Add(Me.CaPerfilSuplemento)
        Me.GeneralTabControlPage1.Controls.Add(Me.CaPerfilSuplementoAc)
        Me.GeneralTabControlPage1.Controls.Add(Me.CaSugerencia)
        Me.GeneralTabControlPage1.Controls.Add(Me.CaSugerenciaBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.cFechas)
        Me.GeneralTabControlPage1.Controls.Add(Me.cmbRegimenIvaForzado)
        Me.GeneralTabControlPage1.Controls.Add(Me.CmbRegimenIvaForzadoDos)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cocina1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cocina2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cod_Depto_Aplicar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cod_Depto_Venta)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cod_Depto_VentaLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cod_Familia)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cod_Iva)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cod_IvaVentaTPV)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cod_SubFamilia)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_Articulo_CombinadoUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_ConfigGuardarropa)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_ConfigGuardarropaBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_ConfigGuardarropaLabelLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_Depto_Asoc_CombinadoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_FabricanteCombo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_Familia_CombinadoUltraCombo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_FamiliaCombo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_GenericoCombo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_IVA_HosteleriaDos)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_IVA_Venta)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_IVA_VentaBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_IVA_VentaLabelLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_Marca)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_MarcaLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_MarcaLabelLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_Perfil_ComentarioLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_PluUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_SeccionUltraCombo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_SubfamiliaCombo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_TemporadaCombo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_TipoArticulo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_TipoArticuloBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_TipoArticuloLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Codigo_TipoArticuloLabelLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAlternativoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocBono)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocBonoBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocBonoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocBonoMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocComentarios)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocFastFood)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocMenu)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocPack)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocPackBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocPackBuscar2)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocPackReceta)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocPerfilSuplementos)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocPerfilSuplementosBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocPerfilSuplementosBuscarAc)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocSugerencias)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocTipoMenu)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocTratamiento)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocTratamientoBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocTratamientoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAsocTratamientoMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoAuxLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoBarrasUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.COdigoBonoLabelLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoProveedor)
        Me.GeneralTabControlPage1.Controls.Add(Me.CodigoTratamientoLabelLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.Color_LetraUltraColorPicker)
        Me.GeneralTabControlPage1.Controls.Add(Me.Comentario_Tactil)
        Me.GeneralTabControlPage1.Controls.Add(Me.Comentario_TactilLabelLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.Comentario_TactilLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.Comentario_TactilMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.Comentario_TipoEntrada1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Comentario_TipoEntrada1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Comentario_TipoEntrada2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Comentario_TipoEntrada2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Comentario_TipoEntrada3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Comentario_TipoEntrada3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.ComentariosJalsavelnda)
        Me.GeneralTabControlPage1.Controls.Add(Me.ComentariosJalsavelndaLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.ComentariosJalsavelndaMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.ComentariosSyleNex)
        Me.GeneralTabControlPage1.Controls.Add(Me.ComentariosSyleNexLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.ComentariosSyleNexMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.ComisionLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.ConceptoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.ConfirmarCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.ConsumicionLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Control_Precios_Albaranes)
        Me.GeneralTabControlPage1.Controls.Add(Me.CosteLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Coste_Manual)
        Me.GeneralTabControlPage1.Controls.Add(Me.Coste_ManualLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.CostoFinalUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cuenta_PGC_Compras)
        Me.GeneralTabControlPage1.Controls.Add(Me.Cuenta_PGC_Ventas)
        Me.GeneralTabControlPage1.Controls.Add(Me.Definicion1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Definicion2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Definicion3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.DeptoBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.DeptoMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descrip_CoccionUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descrip_ColorUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descrip_CorteUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descrip_Etiqueta_1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descrip_Etiqueta_2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descrip_Etiqueta_3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descrip_Etiqueta_4)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descrip_Etiqueta_5)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descrip_Etiqueta_6)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descrip_PlatoUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descrip_SalsaUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.DescripcionLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Abrev_ProductoUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_AbreviadaUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Adicional)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Ampliada)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Ampliada2UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_CocinaUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_CombinadoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_CombinadoUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_DisplayUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Etiq_BalanzaUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Graf_Lin_1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Graf_Lin_2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Graf_Lin_3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_ProductoUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Proporcion_1UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Proporcion_2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Proporcion_2UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Proporcion_3UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Proporcion_4UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Proporcion_5UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Proporcion_6UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Proporcion_7UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Proporcion_8UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_Proporcion_9UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_TeclaUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Descripcion_TicketUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.DescripcionAuxLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.DescripcionCortaLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.DescripcionExtraLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.DescripcionLargaLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.DescripcionTicketLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.DescuentoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.DescuentoUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.DtoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto4)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto4Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto5)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto5Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto_Rebajas_1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto_Rebajas_1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto_Rebajas_2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto_Rebajas_2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto_Rebajas_3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Dto_Rebajas_3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Emitir_Etiqueta)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Activar_CombinadoUltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Activar_Proporcion_2UltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Activar_Proporcion_3UltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Activar_Proporcion_4UltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Activar_Proporcion_5UltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Activar_Proporcion_6UltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Activar_Proporcion_7UltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Activar_Proporcion_8UltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Activar_Proporcion_9UltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Articulo_Vendible_Gestion)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Articulo_Vendible_TPV)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_CombinadoUltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Comisionable)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Comisionable2Check)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Confirmacion_Precio)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Confirmacion_Precio2Check)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Descripcion_Libre)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Descripcion_Libre2Check)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_EscandalladoUltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Guardarropa)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_MenuUltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_No_Avisar2Check)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_No_Avisar_Si_Precio_O_Uds_Cero)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_No_Imprimir_Ticket2Check)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_No_Imprimir_Ticket_Si_Cero)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_OcultoCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_OfertaUltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Peso)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Peso2Check)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Precio_AbiertoUltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_ProporcionUltraCheckEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Vendible)
        Me.GeneralTabControlPage1.Controls.Add(Me.Es_Vendible2Check)
        Me.GeneralTabControlPage1.Controls.Add(Me.EstadoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.FamiliaBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.FamiliaLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.FamiliaMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.FastFoodBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.FastFoodMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.Fecha_Final_Oferta)
        Me.GeneralTabControlPage1.Controls.Add(Me.Fecha_Final_OfertaLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Fecha_Inicial_Oferta)
        Me.GeneralTabControlPage1.Controls.Add(Me.Fecha_Inicial_OfertaLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.ForzarComentarioLibre_SyleNex)
        Me.GeneralTabControlPage1.Controls.Add(Me.GroupBox19)
        Me.GeneralTabControlPage1.Controls.Add(Me.GroupBox20)
        Me.GeneralTabControlPage1.Controls.Add(Me.GroupBox26)
        Me.GeneralTabControlPage1.Controls.Add(Me.GroupBox28)
        Me.GeneralTabControlPage1.Controls.Add(Me.GroupBoxOferta5)
        Me.GeneralTabControlPage1.Controls.Add(Me.GroupBoxOfertasHOS)
        Me.GeneralTabControlPage1.Controls.Add(Me.Grupo1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Grupo2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.GrupoOpcionesLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Imagen1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Imagen2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.ImporteLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Importe_CompraLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Importe_InicialLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Importe_InicialTellaNoLabelFormat)
        Me.GeneralTabControlPage1.Controls.Add(Me.Importe_Regalar_Y_PuntosUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Impresora_CocinaUltraOptionSet)
        Me.GeneralTabControlPage1.Controls.Add(Me.ImpuestoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.ImpuestoIncluido1Check)
        Me.GeneralTabControlPage1.Controls.Add(Me.ImpuestoIncluido2Check)
        Me.GeneralTabControlPage1.Controls.Add(Me.ImpuestoIncluido3Check)
        Me.GeneralTabControlPage1.Controls.Add(Me.ImpuestoIncluido4Check)
        Me.GeneralTabControlPage1.Controls.Add(Me.ImpuestoIncluido5Check)
        Me.GeneralTabControlPage1.Controls.Add(Me.IncidenciaUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.IncluirCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.InfoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Info_Adicional_1UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Info_Adicional_2UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Info_Adicional_3UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Info_Adicional_4UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Info_Adicional_5UltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.InfoExtraLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.InfoExtra2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.IVABuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.IVALookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.IVAMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.IVA2Buscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.IVA2Mto)
        Me.GeneralTabControlPage1.Controls.Add(Me.IVA_2LabelLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.IVAVBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.IVAVLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.IVAVMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.IxverencionesLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Ixverenciones2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.KeyWords)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label10)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label11)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label15)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label16)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label17)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label18)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label19)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label20)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label21)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label22)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label23)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label24)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label26)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label27)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label28)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label37)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label41)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label43)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label46)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label47)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label51)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label52)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label53)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label54)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label69)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label73)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label75)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label77)
        Me.GeneralTabControlPage1.Controls.Add(Me.Label88)
        Me.GeneralTabControlPage1.Controls.Add(Me.Lbl_Precio_Por_Unidad)
        Me.GeneralTabControlPage1.Controls.Add(Me.Lbl_Precio_Por_Unidad_1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Lbl_Precio_Por_Unidad_2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Lbl_Precio_Por_Unidad_3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Lbl_Precio_Por_Unidad_4)
        Me.GeneralTabControlPage1.Controls.Add(Me.LblDescripcion)
        Me.GeneralTabControlPage1.Controls.Add(Me.LblRegimenIVA_Forzado)
        Me.GeneralTabControlPage1.Controls.Add(Me.LblRegimenIVA_ForzadoDos)
        Me.GeneralTabControlPage1.Controls.Add(Me.Libre1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Lkp_Lote_Trazabilidad_Perfil)
        Me.GeneralTabControlPage1.Controls.Add(Me.MarcaBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.MargenLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Maximo_Articulos_CombinadoUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.MensajeLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Modelo)
        Me.GeneralTabControlPage1.Controls.Add(Me.ModeloLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Modo1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Modo2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Modo_VentaUltraCombo)
        Me.GeneralTabControlPage1.Controls.Add(Me.ModoOptionSet)
        Me.GeneralTabControlPage1.Controls.Add(Me.Motivo_Bloqueo_Compras)
        Me.GeneralTabControlPage1.Controls.Add(Me.Motivo_Bloqueo_ComprasLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Motivo_Bloqueo_VentasLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Mto_Lote_Trazabilidad_Perfil)
        Me.GeneralTabControlPage1.Controls.Add(Me.MtoConfigGuardarropa)
        Me.GeneralTabControlPage1.Controls.Add(Me.MtoIVA_Venta)
        Me.GeneralTabControlPage1.Controls.Add(Me.MtoMarca)
        Me.GeneralTabControlPage1.Controls.Add(Me.MtoTemporada)
        Me.GeneralTabControlPage1.Controls.Add(Me.MtoTipoArticulo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Multiplo_RedondeoUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.NO_VenderComoInvitacion)
        Me.GeneralTabControlPage1.Controls.Add(Me.NoAplicarCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.Nombre1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Nombre2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Nombre_Definicion1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Nombre_DefinicionTyC_1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Nombre_DefinicionTyC_2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Nombre_DefinicionTyC_3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Nombre_Proveedor_HabitualUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Nota1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Nota2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.NOUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Num_Impresiones_Guardarropa)
        Me.GeneralTabControlPage1.Controls.Add(Me.NumeroLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Numero_Consumiciones_Entrada)
        Me.GeneralTabControlPage1.Controls.Add(Me.Numero_Consumiciones_EntradaLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Numero_Prendas)
        Me.GeneralTabControlPage1.Controls.Add(Me.Numero_PrendasLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Numero_VisibleUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Obligatoriedad_CombinadoUltraOptionSet)
        Me.GeneralTabControlPage1.Controls.Add(Me.ObservacionesLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Observaciones_FacturLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta1_Dto)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta1_DtoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta1_Precio)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta1_PrecioLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Cada_x_Uds)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Cada_x_UdsLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Cada_x_UdsHOSLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Dep_Regalo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Dep_RegaloBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Dep_RegaloLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Dep_RegaloHOSLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Dep_RegaloLookupLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Descrip_Regalo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Descrip_RegaloLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Descrip_RegaloHOSLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Plu_Regalo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Plu_RegaloBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Plu_RegaloLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_Plu_RegaloLookupLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_x_Uds_Regalo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_x_Uds_RegaloLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta2_x_Uds_RegaloHOSLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta3_Precio_Primeras)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta3_Precio_Siguientes)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta3_Precio_SiguientesLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta3_Primeras_x_Uds)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta3_Primeras_x_UdsLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta3_Siguientes_x_Uds)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta3_Siguientes_x_UdsLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta3_TipoPrecio_Primeras)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta4_Cada_x_Uds)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta4_Cada_x_UdsLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta4_Precio)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Cantidad_1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Cantidad_3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Cantidad_4Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Descuento_1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Descuento_1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Descuento_2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Descuento_3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Descuento_3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Descuento_4)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Descuento_4Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Desde_x_Uds_1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Desde_x_Uds_2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Desde_x_Uds_3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Desde_x_Uds_4)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Hasta_x_Uds_1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Hasta_x_Uds_2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Hasta_x_Uds_3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Hasta_x_Uds_4)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Importe_1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Importe_3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Importe_4Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Precio_1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Precio_1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Precio_2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Precio_3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Precio_3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Precio_4)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta5_Precio_4Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta6_Activa)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta6_Cada_x_Uds)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta6_Descrip_Regalo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta6_Plu_Regalo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Oferta6_x_Uds_Regalo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Opcion_Impresion_Consumiciones)
        Me.GeneralTabControlPage1.Controls.Add(Me.Opcion_Impresion_Entradas)
        Me.GeneralTabControlPage1.Controls.Add(Me.OrdenLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.PackMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.PackMto2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Pantalla1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Pantalla2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Pantalla3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PantallaOptionSet)
        Me.GeneralTabControlPage1.Controls.Add(Me.PApoyo_Tactil_SetaBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.PApoyo_Tactil_SetaLabelLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.PApoyo_Tactil_SetaMantenimiento)
        Me.GeneralTabControlPage1.Controls.Add(Me.PApoyo_Tactil_SetaMaxiPantalla)
        Me.GeneralTabControlPage1.Controls.Add(Me.PedidoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Pedir_Relaciones_Publicas)
        Me.GeneralTabControlPage1.Controls.Add(Me.PedirComentarioCombo)
        Me.GeneralTabControlPage1.Controls.Add(Me.PedirDatoCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.Perfil_ComentariosUltraCombo)
        Me.GeneralTabControlPage1.Controls.Add(Me.Perfil_SuplementosUltraCombo)
        Me.GeneralTabControlPage1.Controls.Add(Me.PerfilComentarios_Jalsavelnda)
        Me.GeneralTabControlPage1.Controls.Add(Me.PerfilComentarios_SyleNex)
        Me.GeneralTabControlPage1.Controls.Add(Me.PerfilSuplementosMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.PerfilSuplementos_Jalsavelnda)
        Me.GeneralTabControlPage1.Controls.Add(Me.PerfilSuplementosMtoAc)
        Me.GeneralTabControlPage1.Controls.Add(Me.PesoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.PLU_Descontar_Proporcion_2UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PLU_Descontar_Proporcion_3UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PLU_Descontar_Proporcion_4UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PLU_Descontar_Proporcion_5UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PLU_Descontar_Proporcion_6UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PLU_Descontar_Proporcion_7UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PLU_Descontar_Proporcion_8UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PLU_Descontar_Proporcion_9UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PMCLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision1Label1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision1UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision2Label1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision2UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision3Label1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision3UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision4)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision4Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision4Label1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision4UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision5)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision5Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision5Label1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Comision5UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Increm_Precio_1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Increm_Precio_2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Increm_Precio_3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Increm_Precio_4Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Por_Increm_Precio_5Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Precio_Modificable)
        Me.GeneralTabControlPage1.Controls.Add(Me.Precio_ModificableTellaNoEditorCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.Precio_Rebajas_1)
        Me.GeneralTabControlPage1.Controls.Add(Me.Precio_Rebajas_1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Precio_Rebajas_2)
        Me.GeneralTabControlPage1.Controls.Add(Me.Precio_Rebajas_2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Precio_Rebajas_3)
        Me.GeneralTabControlPage1.Controls.Add(Me.Precio_Rebajas_3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Precio_Ud_SuperiorUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Precio_Venta_Ud_SuperiorLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.PrecioTarifa1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PrecioTarifa10Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PrecioTarifa11Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PrecioTarifa12Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PrecioTarifa2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PrecioTarifa3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PrecioTarifa4Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PrecioTarifa5Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PrecioTarifa6Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PrecioTarifa7Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PrecioTarifa8Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PrecioTarifa9Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Prefijo_Texto_Oferta)
        Me.GeneralTabControlPage1.Controls.Add(Me.PriraRex)
        Me.GeneralTabControlPage1.Controls.Add(Me.Producto_Outlet)
        Me.GeneralTabControlPage1.Controls.Add(Me.Producto_Servicio)
        Me.GeneralTabControlPage1.Controls.Add(Me.Producto_Servicio2)
        Me.GeneralTabControlPage1.Controls.Add(Me.PromocionUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Proporcion_Ud_SuperiorUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.ProporcionesLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.ProveedorBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.ProveedorLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.ProveedorMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.Proveedor_HabitualUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.PuntosLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Puntos1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Puntos_CanjeUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Puntos_ExtraLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Puntos_Necesarios_Articulo_RegaloLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Puntos_Regalar_Y_PuntosLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Puntos_Regalar_Y_PuntosUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Puntos_RegalarUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PuntosRegaloLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.PuntoVerde_Importe)
        Me.GeneralTabControlPage1.Controls.Add(Me.PuntoVerde_ImporteLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.PuntoVerde_Importe2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PuntoVerde_IncluirEnElPrecio)
        Me.GeneralTabControlPage1.Controls.Add(Me.PuntoVerde_Por_Importe_Porcentaje)
        Me.GeneralTabControlPage1.Controls.Add(Me.PuntoVerde_Porcentaje)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1_CombinadoUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1_Proporcion_2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1_Proporcion_2UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1_Proporcion_3UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1_Proporcion_4UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1_Proporcion_5UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1_Proporcion_6UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1_Proporcion_7UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1_Proporcion_8UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1_Proporcion_9UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1_Suplemento_CombinadoUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1SinIVAUltraMaskedEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP1UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP2_CombinadoUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP2_Proporcion_2UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP2_Proporcion_3UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP2_Proporcion_4UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP2_Proporcion_5UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP2_Proporcion_6UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP2_Proporcion_7UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP2_Proporcion_8UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP2_Proporcion_9UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP2_Suplemento_CombinadoUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP2UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP3_CombinadoUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP3_Proporcion_2UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP3_Proporcion_3UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP3_Proporcion_4UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP3_Proporcion_5UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP3_Proporcion_6UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP3_Proporcion_7UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP3_Proporcion_8UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP3_Proporcion_9UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP3_Suplemento_CombinadoUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP3UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP4Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP4_CombinadoUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP4_Proporcion_2UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP4_Proporcion_3UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP4_Proporcion_4UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP4_Proporcion_5UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP4_Proporcion_6UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP4_Proporcion_7UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP4_Proporcion_8UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP4_Proporcion_9UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP4_Suplemento_CombinadoUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP4UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP5Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP5_CombinadoUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP5_Proporcion_2UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP5_Proporcion_3UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP5_Proporcion_4UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP5_Proporcion_5UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP5_Proporcion_6UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP5_Proporcion_7UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP5_Proporcion_8UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP5_Proporcion_9UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP5_Suplemento_CombinadoUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.PVP5UltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Rango1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Rango2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.ReferenciaLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.RubricaUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.RutaGrafico_SyleNexTellaNoLabelAsociado)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Aplicar_x_Unidades)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Aplicar_x_UnidadesLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Depar_Aplicar)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Depar_AplicarBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Depar_AplicarLabelLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Depar_Aplicar_Promo)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Depar_Aplicar_PromoBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Depar_Aplicar_PromoLookupLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Depar_AplicarMantenimiento)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Desc_Texto_Oferta)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Desc_Texto_OfertaLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Plu_Aplicar)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Por_Cada_Unidad)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Por_Cada_UnidadLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Tipo_Aplicar)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Tipo_Precio_Aplicar)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDO_Tipo_Precio_AplicarLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.SDODEptoMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.SubfamBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.SubFamiliaLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.SugerenciasMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.Sumar_Restar_AlFinal)
        Me.GeneralTabControlPage1.Controls.Add(Me.Sumar_Restar_AlFinalLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.TaraLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tarifa1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tarifa2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tarifa4Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.TellaNoPAFN)
        Me.GeneralTabControlPage1.Controls.Add(Me.TellaNoPMP)
        Me.GeneralTabControlPage1.Controls.Add(Me.TellaNoPMS)
        Me.GeneralTabControlPage1.Controls.Add(Me.TellaNoTCU)
        Me.GeneralTabControlPage1.Controls.Add(Me.TellaNoUCUPC)
        Me.GeneralTabControlPage1.Controls.Add(Me.Temporada)
        Me.GeneralTabControlPage1.Controls.Add(Me.TemporadaBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.TemporadaLabelLookup)
        Me.GeneralTabControlPage1.Controls.Add(Me.TextoUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tipo1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tipo2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tipo_Asociacion_CombinadoUltraOptionSet)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tipo_CosteUltraOptionSet)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tipo_Envase_UnidadUltraTextEditor)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tipo_Impresion_CocinaUltraOptionSet)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tipo_Oferta_Activa)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tipo_Oferta_ActivaHOS)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tipo_Precio_Consumicion)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tipo_Precio_ConsumicionLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tipo_RedondeoUltraOptionSet)
        Me.GeneralTabControlPage1.Controls.Add(Me.Tipo_ServicioUltraOptionSet)
        Me.GeneralTabControlPage1.Controls.Add(Me.TipoImpuesto1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.TipoImpuesto2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.TipoMenuBuscar)
        Me.GeneralTabControlPage1.Controls.Add(Me.TipoMenuMto)
        Me.GeneralTabControlPage1.Controls.Add(Me.TipoPrecioLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.TipoProductoLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.TipoProducto2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.TipoVentaLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.TituloOferta1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.TituloOferta2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.TituloOferta2HOSLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.TituloOferta3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.TituloOferta4Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Total_Escandallo_A_UPCCMtoLabelFormat)
        Me.GeneralTabControlPage1.Controls.Add(Me.Trazabilidad_TPV_TellaNoEditorCheck)
        Me.GeneralTabControlPage1.Controls.Add(Me.UbicacionLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.UdsLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Uds_CompraLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Uds_EscandalladasLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.Uds_VentaLabel)
        Me.GeneralTabControlPage1.Controls.Add(Me.ULote_Trazabilidad_Origen)
        Me.GeneralTabControlPage1.Controls.Add(Me.Unidades1Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Unidades2Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Unidades3Label)
        Me.GeneralTabControlPage1.Controls.Add(Me.Unidades_EnvaseUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Unidades_MinimasUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.Unidades_MultiploUltraMaskedEdit)
        Me.GeneralTabControlPage1.Controls.Add(Me.UPCCMtoLabelFormat)
        Me.GeneralTabControlPage1.Controls.Add(Me.Updated_PPV)
        Me.GeneralTabControlPage1.Controls.Add(Me.WebLabel)
        Me.GeneralTabControlPage1.Location = New System.Drawing.Point(1, 22)
        Me.GeneralTabControlPage1.Name = "GeneralTabControlPage1"
        Me.GeneralTabControlPage1.Size = New System.Drawing.Size(976, 654)
        '
        'GeneralTabControlPage2
        '
        Me.GeneralTabControlPage2.Controls.Add(Me.CodAlm)
        Me.GeneralTabControlPage2.Location = New System.Drawing.Point(1, 22)
        Me.GeneralTabControlPage2.Name = "GeneralTabControlPage2"
        Me.GeneralTabControlPage2.Size = New System.Drawing.Size(976, 654)
        '
        'GeneralTabControlPage3
        '
        Me.GeneralTabControlPage3.Controls.Add(Me.CodAux)
        Me.GeneralTabControlPage3.Location = New System.Drawing.Point(1, 22)
        Me.GeneralTabControlPage3.Name = "GeneralTabControlPage3"
        Me.GeneralTabControlPage3.Size = New System.Drawing.Size(976, 654)
        '
        'GeneralTabControlPage4
        '
        Me.GeneralTabControlPage4.Controls.Add(Me.CodCombinacionesTyC)
        Me.GeneralTabControlPage4.Location = New System.Drawing.Point(1, 22)
        Me.GeneralTabControlPage4.Name = "GeneralTabControlPage4"
        Me.GeneralTabControlPage4.Size = New System.Drawing.Size(976, 654)
        '
        'GeneralTabControlPage5
        '
        Me.GeneralTabControlPage5.Controls.Add(Me.CodDefinicionTyC_1)
        Me.GeneralTabControlPage5.Location = New System.Drawing.Point(1, 22)
        Me.GeneralTabControlPage5.Name = "GeneralTabControlPage5"
        Me.GeneralTabControlPage5.Size = New System.Drawing.Size(976, 654)
        '
        'GeneralTabControlPage6
        '
        Me.GeneralTabControlPage6.Controls.Add(Me.CodDefinicionTyC_2)
        Me.GeneralTabControlPage6.Location = New System.Drawing.Point(1, 22)
        Me.GeneralTabControlPage6.Name = "GeneralTabControlPage6"
        Me.GeneralTabControlPage6.Size = New System.Drawing.Size(976, 654)
        '
        'GeneralTabControlPage7
        '
        Me.GeneralTabControlPage7.Controls.Add(Me.CodDefinicionTyC_3)
        Me.GeneralTabControlPage7.Location = New System.Drawing.Point(1, 22)
        Me.GeneralTabControlPage7.Name = "GeneralTabControlPage7"
        Me.GeneralTabControlPage7.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControl
        '
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlSharedPage)
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlPage1)
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlPage2)
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlPage3)
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlPage4)
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlPage5)
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlPage6)
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlPage7)
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlPage8)
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlPage9)
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlPage10)
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlPage11)
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlPage12)
        Me.SeccionesTabControl.Controls.Add(Me.SeccionesTabControlPage13)
        Me.SeccionesTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SeccionesTabControl.Location = New System.Drawing.Point(0, 0)
        Me.SeccionesTabControl.Name = "SeccionesTabControl"
        Me.SeccionesTabControl.SharedControlsPage = Me.SeccionesTabControlSharedPage
        Me.SeccionesTabControl.Size = New System.Drawing.Size(980, 680)
        Me.SeccionesTabControl.TabIndex = 2
        UltraTab15.Key = "Ventas-1"
        UltraTab15.TabPage = Me.SeccionesTabControlPage1
        UltraTab15.Text = "Ventas-1"
        UltraTab16.Key = "Ventas-2-HOS"
        UltraTab16.TabPage = Me.SeccionesTabControlPage2
        UltraTab16.Text = "Ventas-2-HOS"
        UltraTab17.Key = "Ventas-2-TDF"
        UltraTab17.TabPage = Me.SeccionesTabControlPage3
        UltraTab17.Text = "Ventas-2-TDF"
        UltraTab18.Key = "Proporciones"
        UltraTab18.TabPage = Me.SeccionesTabControlPage4
        UltraTab18.Text = "Proporciones"
        UltraTab19.Key = "Combinados"
        UltraTab19.TabPage = Me.SeccionesTabControlPage5
        UltraTab19.Text = "Combinados"
        UltraTab20.Key = "Entradas"
        UltraTab20.TabPage = Me.SeccionesTabControlPage6
        UltraTab20.Text = "Entradas"
        UltraTab21.Key = "SDO"
        UltraTab21.TabPage = Me.SeccionesTabControlPage7
        UltraTab21.Text = "SDO"
        UltraTab22.Key = "Ofertas-HOS"
        UltraTab22.TabPage = Me.SeccionesTabControlPage8
        UltraTab22.Text = "Ofertas-HOS"
        UltraTab23.Key = "Ofertas-TDA"
        UltraTab23.TabPage = Me.SeccionesTabControlPage9
        UltraTab23.Text = "Ofertas-TDA"
        UltraTab24.Key = "Guardarropia"
        UltraTab24.TabPage = Me.SeccionesTabControlPage10
        UltraTab24.Text = "Guardarropia"
        UltraTab25.Key = "Jalsavelnda"
        UltraTab25.TabPage = Me.SeccionesTabControlPage11
        UltraTab25.Text = "Jalsavelnda"
        UltraTab26.Key = "EnlacesDos"
        UltraTab26.TabPage = Me.SeccionesTabControlPage12
        UltraTab26.Text = "EnlacesDos"
        UltraTab27.Key = "EnlacesTres"
        UltraTab27.TabPage = Me.SeccionesTabControlPage13
        UltraTab27.Text = "EnlacesTres"
        Me.SeccionesTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab15, UltraTab16, UltraTab17, UltraTab18, UltraTab19, UltraTab20, UltraTab21, UltraTab22, UltraTab23, UltraTab24, UltraTab25, UltraTab26, UltraTab27})
        '
        'SeccionesTabControlSharedPage
        '
        Me.SeccionesTabControlSharedPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SeccionesTabControlSharedPage.Name = "SeccionesTabControlSharedPage"
        Me.SeccionesTabControlSharedPage.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControlPage1
        '
        Me.SeccionesTabControlPage1.Controls.Add(Me.CodPerfilSuplementos)
        Me.SeccionesTabControlPage1.Location = New System.Drawing.Point(1, 22)
        Me.SeccionesTabControlPage1.Name = "SeccionesTabControlPage1"
        Me.SeccionesTabControlPage1.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControlPage2
        '
        Me.SeccionesTabControlPage2.Controls.Add(Me.CodProveedor)
        Me.SeccionesTabControlPage2.Location = New System.Drawing.Point(1, 22)
        Me.SeccionesTabControlPage2.Name = "SeccionesTabControlPage2"
        Me.SeccionesTabControlPage2.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControlPage3
        '
        Me.SeccionesTabControlPage3.Controls.Add(Me.CodPvs)
        Me.SeccionesTabControlPage3.Location = New System.Drawing.Point(1, 22)
        Me.SeccionesTabControlPage3.Name = "SeccionesTabControlPage3"
        Me.SeccionesTabControlPage3.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControlPage4
        '
        Me.SeccionesTabControlPage4.Controls.Add(Me.CodSubTrf)
        Me.SeccionesTabControlPage4.Location = New System.Drawing.Point(1, 22)
        Me.SeccionesTabControlPage4.Name = "SeccionesTabControlPage4"
        Me.SeccionesTabControlPage4.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControlPage5
        '
        Me.SeccionesTabControlPage5.Controls.Add(Me.CodTrf)
        Me.SeccionesTabControlPage5.Location = New System.Drawing.Point(1, 22)
        Me.SeccionesTabControlPage5.Name = "SeccionesTabControlPage5"
        Me.SeccionesTabControlPage5.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControlPage6
        '
        Me.SeccionesTabControlPage6.Controls.Add(Me.CodTrfValLin)
        Me.SeccionesTabControlPage6.Location = New System.Drawing.Point(1, 22)
        Me.SeccionesTabControlPage6.Name = "SeccionesTabControlPage6"
        Me.SeccionesTabControlPage6.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControlPage7
        '
        Me.SeccionesTabControlPage7.Controls.Add(Me.DataGridLineasTarifasVenta)
        Me.SeccionesTabControlPage7.Location = New System.Drawing.Point(1, 22)
        Me.SeccionesTabControlPage7.Name = "SeccionesTabControlPage7"
        Me.SeccionesTabControlPage7.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControlPage8
        '
        Me.SeccionesTabControlPage8.Controls.Add(Me.GridControlAlergenos)
        Me.SeccionesTabControlPage8.Location = New System.Drawing.Point(1, 22)
        Me.SeccionesTabControlPage8.Name = "SeccionesTabControlPage8"
        Me.SeccionesTabControlPage8.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControlPage9
        '
        Me.SeccionesTabControlPage9.Controls.Add(Me.GridControlPerfilSuplementos)
        Me.SeccionesTabControlPage9.Location = New System.Drawing.Point(1, 22)
        Me.SeccionesTabControlPage9.Name = "SeccionesTabControlPage9"
        Me.SeccionesTabControlPage9.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControlPage10
        '
        Me.SeccionesTabControlPage10.Controls.Add(Me.IGGridAlternativos)
        Me.SeccionesTabControlPage10.Location = New System.Drawing.Point(1, 22)
        Me.SeccionesTabControlPage10.Name = "SeccionesTabControlPage10"
        Me.SeccionesTabControlPage10.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControlPage11
        '
        Me.SeccionesTabControlPage11.Controls.Add(Me.IGGridCodigosAlternativos)
        Me.SeccionesTabControlPage11.Location = New System.Drawing.Point(1, 22)
        Me.SeccionesTabControlPage11.Name = "SeccionesTabControlPage11"
        Me.SeccionesTabControlPage11.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControlPage12
        '
        Me.SeccionesTabControlPage12.Controls.Add(Me.IGGridStockAlmacenes)
        Me.SeccionesTabControlPage12.Location = New System.Drawing.Point(1, 22)
        Me.SeccionesTabControlPage12.Name = "SeccionesTabControlPage12"
        Me.SeccionesTabControlPage12.Size = New System.Drawing.Size(976, 654)
        '
        'SeccionesTabControlPage13
        '
        Me.SeccionesTabControlPage13.Controls.Add(Me.IGLineasTarifasPromociones)
        Me.SeccionesTabControlPage13.Location = New System.Drawing.Point(1, 22)
        Me.SeccionesTabControlPage13.Name = "SeccionesTabControlPage13"
        Me.SeccionesTabControlPage13.Size = New System.Drawing.Size(976, 654)
        '
        'ComprasTabControl
        '
        Me.ComprasTabControl.Controls.Add(Me.ComprasTabControlSharedPage)
        Me.ComprasTabControl.Controls.Add(Me.ComprasTabControlPage1)
        Me.ComprasTabControl.Controls.Add(Me.ComprasTabControlPage2)
        Me.ComprasTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComprasTabControl.Location = New System.Drawing.Point(0, 0)
        Me.ComprasTabControl.Name = "ComprasTabControl"
        Me.ComprasTabControl.SharedControlsPage = Me.ComprasTabControlSharedPage
        Me.ComprasTabControl.Size = New System.Drawing.Size(980, 680)
        Me.ComprasTabControl.TabIndex = 3
        UltraTab28.Key = "Compras1"
        UltraTab28.TabPage = Me.ComprasTabControlPage1
        UltraTab28.Text = "Compras1"
        UltraTab29.Key = "Compras2"
        UltraTab29.TabPage = Me.ComprasTabControlPage2
        UltraTab29.Text = "Compras2"
        Me.ComprasTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab28, UltraTab29})
        '
        'ComprasTabControlSharedPage
        '
        Me.ComprasTabControlSharedPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.ComprasTabControlSharedPage.Name = "ComprasTabControlSharedPage"
        Me.ComprasTabControlSharedPage.Size = New System.Drawing.Size(976, 654)
        '
        'ComprasTabControlPage1
        '
        Me.ComprasTabControlPage1.Controls.Add(Me.IGPedidosPendientes)
        Me.ComprasTabControlPage1.Location = New System.Drawing.Point(1, 22)
        Me.ComprasTabControlPage1.Name = "ComprasTabControlPage1"
        Me.ComprasTabControlPage1.Size = New System.Drawing.Size(976, 654)
        '
        'ComprasTabControlPage2
        '
        Me.ComprasTabControlPage2.Controls.Add(Me.IGTarifaCompras)
        Me.ComprasTabControlPage2.Location = New System.Drawing.Point(1, 22)
        Me.ComprasTabControlPage2.Name = "ComprasTabControlPage2"
        Me.ComprasTabControlPage2.Size = New System.Drawing.Size(976, 654)
        '
        'ProveedoresTabControl
        '
        Me.ProveedoresTabControl.Controls.Add(Me.ProveedoresTabControlSharedPage)
        Me.ProveedoresTabControl.Controls.Add(Me.ProveedoresTabControlPage1)
        Me.ProveedoresTabControl.Controls.Add(Me.ProveedoresTabControlPage2)
        Me.ProveedoresTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProveedoresTabControl.Location = New System.Drawing.Point(0, 0)
        Me.ProveedoresTabControl.Name = "ProveedoresTabControl"
        Me.ProveedoresTabControl.SharedControlsPage = Me.ProveedoresTabControlSharedPage
        Me.ProveedoresTabControl.Size = New System.Drawing.Size(980, 680)
        Me.ProveedoresTabControl.TabIndex = 4
        UltraTab30.Key = "Proveedores1"
        UltraTab30.TabPage = Me.ProveedoresTabControlPage1
        UltraTab30.Text = "Proveedores1"
        UltraTab31.Key = "Proveedores2"
        UltraTab31.TabPage = Me.ProveedoresTabControlPage2
        UltraTab31.Text = "Proveedores2"
        Me.ProveedoresTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab30, UltraTab31})
        '
        'ProveedoresTabControlSharedPage
        '
        Me.ProveedoresTabControlSharedPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.ProveedoresTabControlSharedPage.Name = "ProveedoresTabControlSharedPage"
        Me.ProveedoresTabControlSharedPage.Size = New System.Drawing.Size(976, 654)
        '
        'ProveedoresTabControlPage1
        '
        Me.ProveedoresTabControlPage1.Controls.Add(Me.IGtarifaComprasOfertas)
        Me.ProveedoresTabControlPage1.Location = New System.Drawing.Point(1, 22)
        Me.ProveedoresTabControlPage1.Name = "ProveedoresTabControlPage1"
        Me.ProveedoresTabControlPage1.Size = New System.Drawing.Size(976, 654)
        '
        'ProveedoresTabControlPage2
        '
        Me.ProveedoresTabControlPage2.Controls.Add(Me.tellanoVariaciones2Grid)
        Me.ProveedoresTabControlPage2.Location = New System.Drawing.Point(1, 22)
        Me.ProveedoresTabControlPage2.Name = "ProveedoresTabControlPage2"
        Me.ProveedoresTabControlPage2.Size = New System.Drawing.Size(976, 654)
        '
        'LineasTabControl
        '
        Me.LineasTabControl.Controls.Add(Me.LineasTabControlSharedPage)
        Me.LineasTabControl.Controls.Add(Me.LineasTabControlPage1)
        Me.LineasTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LineasTabControl.Location = New System.Drawing.Point(0, 0)
        Me.LineasTabControl.Name = "LineasTabControl"
        Me.LineasTabControl.SharedControlsPage = Me.LineasTabControlSharedPage
        Me.LineasTabControl.Size = New System.Drawing.Size(980, 680)
        Me.LineasTabControl.TabIndex = 5
        UltraTab32.Key = "Lineas1"
        UltraTab32.TabPage = Me.LineasTabControlPage1
        UltraTab32.Text = "Lineas1"
        Me.LineasTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab32})
        '
        'LineasTabControlSharedPage
        '
        Me.LineasTabControlSharedPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.LineasTabControlSharedPage.Name = "LineasTabControlSharedPage"
        Me.LineasTabControlSharedPage.Size = New System.Drawing.Size(976, 654)
        '
        'LineasTabControlPage1
        '
        Me.LineasTabControlPage1.Controls.Add(Me.tellanoVariaciones3Grid)
        Me.LineasTabControlPage1.Location = New System.Drawing.Point(1, 22)
        Me.LineasTabControlPage1.Name = "LineasTabControlPage1"
        Me.LineasTabControlPage1.Size = New System.Drawing.Size(976, 654)
        '
        'DetalleTabControl
        '
        Me.DetalleTabControl.Controls.Add(Me.DetalleTabControlSharedPage)
        Me.DetalleTabControl.Controls.Add(Me.DetalleTabControlPage1)
        Me.DetalleTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetalleTabControl.Location = New System.Drawing.Point(0, 0)
        Me.DetalleTabControl.Name = "DetalleTabControl"
        Me.DetalleTabControl.SharedControlsPage = Me.DetalleTabControlSharedPage
        Me.DetalleTabControl.Size = New System.Drawing.Size(980, 680)
        Me.DetalleTabControl.TabIndex = 6
        UltraTab33.Key = "Detalle1"
        UltraTab33.TabPage = Me.DetalleTabControlPage1
        UltraTab33.Text = "Detalle1"
        Me.DetalleTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab33})
        '
        'DetalleTabControlSharedPage
        '
        Me.DetalleTabControlSharedPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.DetalleTabControlSharedPage.Name = "DetalleTabControlSharedPage"
        Me.DetalleTabControlSharedPage.Size = New System.Drawing.Size(976, 654)
        '
        'DetalleTabControlPage1
        '
        Me.DetalleTabControlPage1.Controls.Add(Me.tellanoVariacionesGrid)
        Me.DetalleTabControlPage1.Location = New System.Drawing.Point(1, 22)
        Me.DetalleTabControlPage1.Name = "DetalleTabControlPage1"
        Me.DetalleTabControlPage1.Size = New System.Drawing.Size(976, 654)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 22)
        Me.Label1.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(252, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(230, 22)
        Me.Label2.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(492, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(230, 22)
        Me.Label3.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(732, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(230, 22)
        Me.Label4.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(230, 22)
        Me.Label5.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(252, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(230, 22)
        Me.Label6.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(492, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(230, 22)
        Me.Label7.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(732, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(230, 22)
        Me.Label8.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 68)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(230, 22)
        Me.Label9.TabIndex = 15
        '
        'AccionLabel
        '
        Me.AccionLabel.Location = New System.Drawing.Point(252, 68)
        Me.AccionLabel.Name = "AccionLabel"
        Me.AccionLabel.Size = New System.Drawing.Size(230, 22)
        Me.AccionLabel.TabIndex = 16
        '
        'Accion10Button
        '
        Me.Accion10Button.Location = New System.Drawing.Point(492, 68)
        Me.Accion10Button.Name = "Accion10Button"
        Me.Accion10Button.Size = New System.Drawing.Size(230, 22)
        Me.Accion10Button.TabIndex = 17
        '
        'Accion11Button
        '
        Me.Accion11Button.Location = New System.Drawing.Point(732, 68)
        Me.Accion11Button.Name = "Accion11Button"
        Me.Accion11Button.Size = New System.Drawing.Size(230, 22)
        Me.Accion11Button.TabIndex = 18
        '
        'Accion1Button
        '
        Me.Accion1Button.Location = New System.Drawing.Point(12, 96)
        Me.Accion1Button.Name = "Accion1Button"
        Me.Accion1Button.Size = New System.Drawing.Size(230, 22)
        Me.Accion1Button.TabIndex = 19
        '
        'Accion2Button
        '
        Me.Accion2Button.Location = New System.Drawing.Point(252, 96)
        Me.Accion2Button.Name = "Accion2Button"
        Me.Accion2Button.Size = New System.Drawing.Size(230, 22)
        Me.Accion2Button.TabIndex = 20
        '
        'Accion3Button
        '
        Me.Accion3Button.Location = New System.Drawing.Point(492, 96)
        Me.Accion3Button.Name = "Accion3Button"
        Me.Accion3Button.Size = New System.Drawing.Size(230, 22)
        Me.Accion3Button.TabIndex = 21
        '
        'Accion4Button
        '
        Me.Accion4Button.Location = New System.Drawing.Point(732, 96)
        Me.Accion4Button.Name = "Accion4Button"
        Me.Accion4Button.Size = New System.Drawing.Size(230, 22)
        Me.Accion4Button.TabIndex = 22
        '
        'Accion5Button
        '
        Me.Accion5Button.Location = New System.Drawing.Point(12, 124)
        Me.Accion5Button.Name = "Accion5Button"
        Me.Accion5Button.Size = New System.Drawing.Size(230, 22)
        Me.Accion5Button.TabIndex = 23
        '
        'Accion6Button
        '
        Me.Accion6Button.Location = New System.Drawing.Point(252, 124)
        Me.Accion6Button.Name = "Accion6Button"
        Me.Accion6Button.Size = New System.Drawing.Size(230, 22)
        Me.Accion6Button.TabIndex = 24
        '
        'Accion7Button
        '
        Me.Accion7Button.Location = New System.Drawing.Point(492, 124)
        Me.Accion7Button.Name = "Accion7Button"
        Me.Accion7Button.Size = New System.Drawing.Size(230, 22)
        Me.Accion7Button.TabIndex = 25
        '
        'Accion8Button
        '
        Me.Accion8Button.Location = New System.Drawing.Point(732, 124)
        Me.Accion8Button.Name = "Accion8Button"
        Me.Accion8Button.Size = New System.Drawing.Size(230, 22)
        Me.Accion8Button.TabIndex = 26
        '
        'Accion9Button
        '
        Me.Accion9Button.Location = New System.Drawing.Point(12, 152)
        Me.Accion9Button.Name = "Accion9Button"
        Me.Accion9Button.Size = New System.Drawing.Size(230, 22)
        Me.Accion9Button.TabIndex = 27
        '
        'Activar_Coste_Manual_En_Ventas
        '
        Me.Activar_Coste_Manual_En_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Activar_Coste_Manual_En_Ventas", True))
        Me.Activar_Coste_Manual_En_Ventas.Location = New System.Drawing.Point(252, 152)
        Me.Activar_Coste_Manual_En_Ventas.Name = "Activar_Coste_Manual_En_Ventas"
        Me.Activar_Coste_Manual_En_Ventas.Size = New System.Drawing.Size(230, 22)
        Me.Activar_Coste_Manual_En_Ventas.TabIndex = 28
        '
        'Activar_Coste_ManualCheck
        '
        Me.Activar_Coste_ManualCheck.Location = New System.Drawing.Point(492, 152)
        Me.Activar_Coste_ManualCheck.Name = "Activar_Coste_ManualCheck"
        Me.Activar_Coste_ManualCheck.Size = New System.Drawing.Size(230, 22)
        Me.Activar_Coste_ManualCheck.TabIndex = 29
        '
        'Activar_DefinicionTyC_1
        '
        Me.Activar_DefinicionTyC_1.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Activar_DefinicionTyC_1", True))
        Me.Activar_DefinicionTyC_1.Location = New System.Drawing.Point(732, 152)
        Me.Activar_DefinicionTyC_1.Name = "Activar_DefinicionTyC_1"
        Me.Activar_DefinicionTyC_1.Size = New System.Drawing.Size(230, 22)
        Me.Activar_DefinicionTyC_1.TabIndex = 30
        '
        'Activar_DefinicionTyC_2
        '
        Me.Activar_DefinicionTyC_2.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Activar_DefinicionTyC_2", True))
        Me.Activar_DefinicionTyC_2.Location = New System.Drawing.Point(12, 180)
        Me.Activar_DefinicionTyC_2.Name = "Activar_DefinicionTyC_2"
        Me.Activar_DefinicionTyC_2.Size = New System.Drawing.Size(230, 22)
        Me.Activar_DefinicionTyC_2.TabIndex = 31
        '
        'Activar_DefinicionTyC_3
        '
        Me.Activar_DefinicionTyC_3.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Activar_DefinicionTyC_3", True))
        Me.Activar_DefinicionTyC_3.Location = New System.Drawing.Point(252, 180)
        Me.Activar_DefinicionTyC_3.Name = "Activar_DefinicionTyC_3"
        Me.Activar_DefinicionTyC_3.Size = New System.Drawing.Size(230, 22)
        Me.Activar_DefinicionTyC_3.TabIndex = 32
        '
        'Activar_OpcionCheck
        '
        Me.Activar_OpcionCheck.Location = New System.Drawing.Point(492, 180)
        Me.Activar_OpcionCheck.Name = "Activar_OpcionCheck"
        Me.Activar_OpcionCheck.Size = New System.Drawing.Size(230, 22)
        Me.Activar_OpcionCheck.TabIndex = 33
        '
        'Acumula_PuntosUltraCheckEditor
        '
        Me.Acumula_PuntosUltraCheckEditor.Location = New System.Drawing.Point(732, 180)
        Me.Acumula_PuntosUltraCheckEditor.Name = "Acumula_PuntosUltraCheckEditor"
        Me.Acumula_PuntosUltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Acumula_PuntosUltraCheckEditor.TabIndex = 34
        '
        'ADevolucionUltraMaskedEdit
        '
        Me.ADevolucionUltraMaskedEdit.Location = New System.Drawing.Point(12, 208)
        Me.ADevolucionUltraMaskedEdit.Name = "ADevolucionUltraMaskedEdit"
        Me.ADevolucionUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.ADevolucionUltraMaskedEdit.TabIndex = 35
        '
        'Adulto_Menos
        '
        Me.Adulto_Menos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Adulto_Menos", True))
        Me.Adulto_Menos.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.Adulto_Menos.Location = New System.Drawing.Point(252, 208)
        Me.Adulto_Menos.Name = "Adulto_Menos"
        Me.Adulto_Menos.Size = New System.Drawing.Size(230, 22)
        Me.Adulto_Menos.TabIndex = 36
        '
        'AlergenosLabel
        '
        Me.AlergenosLabel.Location = New System.Drawing.Point(492, 208)
        Me.AlergenosLabel.Name = "AlergenosLabel"
        Me.AlergenosLabel.Size = New System.Drawing.Size(230, 22)
        Me.AlergenosLabel.TabIndex = 37
        '
        'AplicarLabel
        '
        Me.AplicarLabel.Location = New System.Drawing.Point(732, 208)
        Me.AplicarLabel.Name = "AplicarLabel"
        Me.AplicarLabel.Size = New System.Drawing.Size(230, 22)
        Me.AplicarLabel.TabIndex = 38
        '
        'Aplicar_Precio_PorTyc
        '
        Me.Aplicar_Precio_PorTyc.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Aplicar_Precio_PorTyc", True))
        Me.Aplicar_Precio_PorTyc.Location = New System.Drawing.Point(12, 236)
        Me.Aplicar_Precio_PorTyc.Name = "Aplicar_Precio_PorTyc"
        Me.Aplicar_Precio_PorTyc.Size = New System.Drawing.Size(230, 22)
        Me.Aplicar_Precio_PorTyc.TabIndex = 39
        '
        'Aplicar_RedondeoUltraCheckEditor
        '
        Me.Aplicar_RedondeoUltraCheckEditor.Location = New System.Drawing.Point(252, 236)
        Me.Aplicar_RedondeoUltraCheckEditor.Name = "Aplicar_RedondeoUltraCheckEditor"
        Me.Aplicar_RedondeoUltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Aplicar_RedondeoUltraCheckEditor.TabIndex = 40
        '
        'AplicarDtosDelArticuloEn_Combinados
        '
        Me.AplicarDtosDelArticuloEn_Combinados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "AplicarDtosDelArticuloEn_Combinados", True))
        Me.AplicarDtosDelArticuloEn_Combinados.Location = New System.Drawing.Point(492, 236)
        Me.AplicarDtosDelArticuloEn_Combinados.Name = "AplicarDtosDelArticuloEn_Combinados"
        Me.AplicarDtosDelArticuloEn_Combinados.Size = New System.Drawing.Size(230, 22)
        Me.AplicarDtosDelArticuloEn_Combinados.TabIndex = 41
        '
        'AplicarDtosDelArticuloEn_Proporciones
        '
        Me.AplicarDtosDelArticuloEn_Proporciones.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "AplicarDtosDelArticuloEn_Proporciones", True))
        Me.AplicarDtosDelArticuloEn_Proporciones.Location = New System.Drawing.Point(732, 236)
        Me.AplicarDtosDelArticuloEn_Proporciones.Name = "AplicarDtosDelArticuloEn_Proporciones"
        Me.AplicarDtosDelArticuloEn_Proporciones.Size = New System.Drawing.Size(230, 22)
        Me.AplicarDtosDelArticuloEn_Proporciones.TabIndex = 42
        '
        'AplicarDtosDelArticuloEn_Tyc
        '
        Me.AplicarDtosDelArticuloEn_Tyc.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "AplicarDtosDelArticuloEn_Tyc", True))
        Me.AplicarDtosDelArticuloEn_Tyc.Location = New System.Drawing.Point(12, 264)
        Me.AplicarDtosDelArticuloEn_Tyc.Name = "AplicarDtosDelArticuloEn_Tyc"
        Me.AplicarDtosDelArticuloEn_Tyc.Size = New System.Drawing.Size(230, 22)
        Me.AplicarDtosDelArticuloEn_Tyc.TabIndex = 43
        '
        'AplicarPrecioCheck
        '
        Me.AplicarPrecioCheck.Location = New System.Drawing.Point(252, 264)
        Me.AplicarPrecioCheck.Name = "AplicarPrecioCheck"
        Me.AplicarPrecioCheck.Size = New System.Drawing.Size(230, 22)
        Me.AplicarPrecioCheck.TabIndex = 44
        '
        'Art10Buscar
        '
        Me.Art10Buscar.Location = New System.Drawing.Point(492, 264)
        Me.Art10Buscar.Name = "Art10Buscar"
        Me.Art10Buscar.Size = New System.Drawing.Size(230, 22)
        Me.Art10Buscar.TabIndex = 45
        '
        'Art2Buscar
        '
        Me.Art2Buscar.Location = New System.Drawing.Point(732, 264)
        Me.Art2Buscar.Name = "Art2Buscar"
        Me.Art2Buscar.Size = New System.Drawing.Size(230, 22)
        Me.Art2Buscar.TabIndex = 46
        '
        'Art3Buscar
        '
        Me.Art3Buscar.Location = New System.Drawing.Point(12, 292)
        Me.Art3Buscar.Name = "Art3Buscar"
        Me.Art3Buscar.Size = New System.Drawing.Size(230, 22)
        Me.Art3Buscar.TabIndex = 47
        '
        'Art4Buscar
        '
        Me.Art4Buscar.Location = New System.Drawing.Point(252, 292)
        Me.Art4Buscar.Name = "Art4Buscar"
        Me.Art4Buscar.Size = New System.Drawing.Size(230, 22)
        Me.Art4Buscar.TabIndex = 48
        '
        'Art5Buscar
        '
        Me.Art5Buscar.Location = New System.Drawing.Point(492, 292)
        Me.Art5Buscar.Name = "Art5Buscar"
        Me.Art5Buscar.Size = New System.Drawing.Size(230, 22)
        Me.Art5Buscar.TabIndex = 49
        '
        'Art7Buscar
        '
        Me.Art7Buscar.Location = New System.Drawing.Point(732, 292)
        Me.Art7Buscar.Name = "Art7Buscar"
        Me.Art7Buscar.Size = New System.Drawing.Size(230, 22)
        Me.Art7Buscar.TabIndex = 50
        '
        'Art8Buscar
        '
        Me.Art8Buscar.Location = New System.Drawing.Point(12, 320)
        Me.Art8Buscar.Name = "Art8Buscar"
        Me.Art8Buscar.Size = New System.Drawing.Size(230, 22)
        Me.Art8Buscar.TabIndex = 51
        '
        'Art9Buscar
        '
        Me.Art9Buscar.Location = New System.Drawing.Point(252, 320)
        Me.Art9Buscar.Name = "Art9Buscar"
        Me.Art9Buscar.Size = New System.Drawing.Size(230, 22)
        Me.Art9Buscar.TabIndex = 52
        '
        'Articulo_Apto_Menores
        '
        Me.Articulo_Apto_Menores.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Articulo_Apto_Menores", True))
        Me.Articulo_Apto_Menores.Location = New System.Drawing.Point(492, 320)
        Me.Articulo_Apto_Menores.Name = "Articulo_Apto_Menores"
        Me.Articulo_Apto_Menores.Size = New System.Drawing.Size(230, 22)
        Me.Articulo_Apto_Menores.TabIndex = 53
        '
        'Articulo_Con_Alergias
        '
        Me.Articulo_Con_Alergias.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Articulo_Con_Alergias", True))
        Me.Articulo_Con_Alergias.Location = New System.Drawing.Point(732, 320)
        Me.Articulo_Con_Alergias.Name = "Articulo_Con_Alergias"
        Me.Articulo_Con_Alergias.Size = New System.Drawing.Size(230, 22)
        Me.Articulo_Con_Alergias.TabIndex = 54
        '
        'Articulo_Con_Num_Serie
        '
        Me.Articulo_Con_Num_Serie.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Articulo_Con_Num_Serie", True))
        Me.Articulo_Con_Num_Serie.Location = New System.Drawing.Point(12, 348)
        Me.Articulo_Con_Num_Serie.Name = "Articulo_Con_Num_Serie"
        Me.Articulo_Con_Num_Serie.Size = New System.Drawing.Size(230, 22)
        Me.Articulo_Con_Num_Serie.TabIndex = 55
        '
        'Articulo_ConRebajas
        '
        Me.Articulo_ConRebajas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Articulo_ConRebajas", True))
        Me.Articulo_ConRebajas.Location = New System.Drawing.Point(252, 348)
        Me.Articulo_ConRebajas.Name = "Articulo_ConRebajas"
        Me.Articulo_ConRebajas.Size = New System.Drawing.Size(230, 22)
        Me.Articulo_ConRebajas.TabIndex = 56
        '
        'Articulo_Entrada
        '
        Me.Articulo_Entrada.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Articulo_Entrada", True))
        Me.Articulo_Entrada.Location = New System.Drawing.Point(492, 348)
        Me.Articulo_Entrada.Name = "Articulo_Entrada"
        Me.Articulo_Entrada.Size = New System.Drawing.Size(230, 22)
        Me.Articulo_Entrada.TabIndex = 57
        '
        'Articulo_InactivoLabel
        '
        Me.Articulo_InactivoLabel.Location = New System.Drawing.Point(732, 348)
        Me.Articulo_InactivoLabel.Name = "Articulo_InactivoLabel"
        Me.Articulo_InactivoLabel.Size = New System.Drawing.Size(230, 22)
        Me.Articulo_InactivoLabel.TabIndex = 58
        '
        'Articulo_RebajadoUltraCombo
        '
        Me.Articulo_RebajadoUltraCombo.Location = New System.Drawing.Point(12, 376)
        Me.Articulo_RebajadoUltraCombo.Name = "Articulo_RebajadoUltraCombo"
        Me.Articulo_RebajadoUltraCombo.Size = New System.Drawing.Size(230, 22)
        Me.Articulo_RebajadoUltraCombo.TabIndex = 59
        '
        'Articulo_TrazabilidadLabel
        '
        Me.Articulo_TrazabilidadLabel.Location = New System.Drawing.Point(252, 376)
        Me.Articulo_TrazabilidadLabel.Name = "Articulo_TrazabilidadLabel"
        Me.Articulo_TrazabilidadLabel.Size = New System.Drawing.Size(230, 22)
        Me.Articulo_TrazabilidadLabel.TabIndex = 60
        '
        'Articulo_TyC
        '
        Me.Articulo_TyC.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Articulo_TyC", True))
        Me.Articulo_TyC.Location = New System.Drawing.Point(492, 376)
        Me.Articulo_TyC.Name = "Articulo_TyC"
        Me.Articulo_TyC.Size = New System.Drawing.Size(230, 22)
        Me.Articulo_TyC.TabIndex = 61
        '
        'Articulo_Web
        '
        Me.Articulo_Web.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Articulo_Web", True))
        Me.Articulo_Web.Location = New System.Drawing.Point(732, 376)
        Me.Articulo_Web.Name = "Articulo_Web"
        Me.Articulo_Web.Size = New System.Drawing.Size(230, 22)
        Me.Articulo_Web.TabIndex = 62
        '
        'ArticuloDestacable_Web
        '
        Me.ArticuloDestacable_Web.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "ArticuloDestacable_Web", True))
        Me.ArticuloDestacable_Web.Location = New System.Drawing.Point(12, 404)
        Me.ArticuloDestacable_Web.Name = "ArticuloDestacable_Web"
        Me.ArticuloDestacable_Web.Size = New System.Drawing.Size(230, 22)
        Me.ArticuloDestacable_Web.TabIndex = 63
        '
        'ArticuloGrupoCheck
        '
        Me.ArticuloGrupoCheck.Location = New System.Drawing.Point(252, 404)
        Me.ArticuloGrupoCheck.Name = "ArticuloGrupoCheck"
        Me.ArticuloGrupoCheck.Size = New System.Drawing.Size(230, 22)
        Me.ArticuloGrupoCheck.TabIndex = 64
        '
        'ArticuloOpcionCheck
        '
        Me.ArticuloOpcionCheck.Location = New System.Drawing.Point(492, 404)
        Me.ArticuloOpcionCheck.Name = "ArticuloOpcionCheck"
        Me.ArticuloOpcionCheck.Size = New System.Drawing.Size(230, 22)
        Me.ArticuloOpcionCheck.TabIndex = 65
        '
        'ArticuloVentaCheck
        '
        Me.ArticuloVentaCheck.Location = New System.Drawing.Point(732, 404)
        Me.ArticuloVentaCheck.Name = "ArticuloVentaCheck"
        Me.ArticuloVentaCheck.Size = New System.Drawing.Size(230, 22)
        Me.ArticuloVentaCheck.TabIndex = 66
        '
        'Asociar1Label
        '
        Me.Asociar1Label.Location = New System.Drawing.Point(12, 432)
        Me.Asociar1Label.Name = "Asociar1Label"
        Me.Asociar1Label.Size = New System.Drawing.Size(230, 22)
        Me.Asociar1Label.TabIndex = 67
        '
        'Asociar2Label
        '
        Me.Asociar2Label.Location = New System.Drawing.Point(252, 432)
        Me.Asociar2Label.Name = "Asociar2Label"
        Me.Asociar2Label.Size = New System.Drawing.Size(230, 22)
        Me.Asociar2Label.TabIndex = 68
        '
        'AvisoLabel
        '
        Me.AvisoLabel.Location = New System.Drawing.Point(492, 432)
        Me.AvisoLabel.Name = "AvisoLabel"
        Me.AvisoLabel.Size = New System.Drawing.Size(230, 22)
        Me.AvisoLabel.TabIndex = 69
        '
        'Aviso2Label
        '
        Me.Aviso2Label.Location = New System.Drawing.Point(732, 432)
        Me.Aviso2Label.Name = "Aviso2Label"
        Me.Aviso2Label.Size = New System.Drawing.Size(230, 22)
        Me.Aviso2Label.TabIndex = 70
        '
        'Bloqueo_Compras
        '
        Me.Bloqueo_Compras.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Bloqueo_Compras", True))
        Me.Bloqueo_Compras.Location = New System.Drawing.Point(12, 460)
        Me.Bloqueo_Compras.Name = "Bloqueo_Compras"
        Me.Bloqueo_Compras.Size = New System.Drawing.Size(230, 22)
        Me.Bloqueo_Compras.TabIndex = 71
        '
        'Bloqueo_Ventas
        '
        Me.Bloqueo_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Bloqueo_Ventas", True))
        Me.Bloqueo_Ventas.Location = New System.Drawing.Point(252, 460)
        Me.Bloqueo_Ventas.Name = "Bloqueo_Ventas"
        Me.Bloqueo_Ventas.Size = New System.Drawing.Size(230, 22)
        Me.Bloqueo_Ventas.TabIndex = 72
        '
        'BloqueoCheck
        '
        Me.BloqueoCheck.Location = New System.Drawing.Point(492, 460)
        Me.BloqueoCheck.Name = "BloqueoCheck"
        Me.BloqueoCheck.Size = New System.Drawing.Size(230, 22)
        Me.BloqueoCheck.TabIndex = 73
        '
        'BloqueoUltraCombo
        '
        Me.BloqueoUltraCombo.Location = New System.Drawing.Point(732, 460)
        Me.BloqueoUltraCombo.Name = "BloqueoUltraCombo"
        Me.BloqueoUltraCombo.Size = New System.Drawing.Size(230, 22)
        Me.BloqueoUltraCombo.TabIndex = 74
        '
        'BuscarDepartamento1
        '
        Me.BuscarDepartamento1.Location = New System.Drawing.Point(12, 488)
        Me.BuscarDepartamento1.Name = "BuscarDepartamento1"
        Me.BuscarDepartamento1.Size = New System.Drawing.Size(230, 22)
        Me.BuscarDepartamento1.TabIndex = 75
        '
        'BuscarLotesPerfiles
        '
        Me.BuscarLotesPerfiles.Location = New System.Drawing.Point(252, 488)
        Me.BuscarLotesPerfiles.Name = "BuscarLotesPerfiles"
        Me.BuscarLotesPerfiles.Size = New System.Drawing.Size(230, 22)
        Me.BuscarLotesPerfiles.TabIndex = 76
        '
        'BuscarPlu1
        '
        Me.BuscarPlu1.Location = New System.Drawing.Point(492, 488)
        Me.BuscarPlu1.Name = "BuscarPlu1"
        Me.BuscarPlu1.Size = New System.Drawing.Size(230, 22)
        Me.BuscarPlu1.TabIndex = 77
        '
        'CADepartamento
        '
        Me.CADepartamento.Location = New System.Drawing.Point(732, 488)
        Me.CADepartamento.Name = "CADepartamento"
        Me.CADepartamento.Size = New System.Drawing.Size(230, 22)
        Me.CADepartamento.TabIndex = 78
        '
        'CaFastFood
        '
        Me.CaFastFood.Location = New System.Drawing.Point(12, 516)
        Me.CaFastFood.Name = "CaFastFood"
        Me.CaFastFood.Size = New System.Drawing.Size(230, 22)
        Me.CaFastFood.TabIndex = 79
        '
        'Calculo1Label
        '
        Me.Calculo1Label.Location = New System.Drawing.Point(252, 516)
        Me.Calculo1Label.Name = "Calculo1Label"
        Me.Calculo1Label.Size = New System.Drawing.Size(230, 22)
        Me.Calculo1Label.TabIndex = 80
        '
        'Calculo2Label
        '
        Me.Calculo2Label.Location = New System.Drawing.Point(492, 516)
        Me.Calculo2Label.Name = "Calculo2Label"
        Me.Calculo2Label.Size = New System.Drawing.Size(230, 22)
        Me.Calculo2Label.TabIndex = 81
        '
        'CalculoTotalesProporcionGroupBox
        '
        Me.CalculoTotalesProporcionGroupBox.Location = New System.Drawing.Point(732, 516)
        Me.CalculoTotalesProporcionGroupBox.Name = "CalculoTotalesProporcionGroupBox"
        Me.CalculoTotalesProporcionGroupBox.Size = New System.Drawing.Size(230, 22)
        Me.CalculoTotalesProporcionGroupBox.TabIndex = 82
        '
        'Cambiar_Precio_Si_Result_Mayor_ActualUltraCheckEditor
        '
        Me.Cambiar_Precio_Si_Result_Mayor_ActualUltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Cambiar_Precio_Si_Result_Mayor_Actual", True))
        Me.Cambiar_Precio_Si_Result_Mayor_ActualUltraCheckEditor.Location = New System.Drawing.Point(12, 544)
        Me.Cambiar_Precio_Si_Result_Mayor_ActualUltraCheckEditor.Name = "Cambiar_Precio_Si_Result_Mayor_ActualUltraCheckEditor"
        Me.Cambiar_Precio_Si_Result_Mayor_ActualUltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Cambiar_Precio_Si_Result_Mayor_ActualUltraCheckEditor.TabIndex = 83
        '
        'Cambiar_PVP_Entrar_AlbaCUltraCheckEditor
        '
        Me.Cambiar_PVP_Entrar_AlbaCUltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Cambiar_PVP_Entrar_AlbaC", True))
        Me.Cambiar_PVP_Entrar_AlbaCUltraCheckEditor.Location = New System.Drawing.Point(252, 544)
        Me.Cambiar_PVP_Entrar_AlbaCUltraCheckEditor.Name = "Cambiar_PVP_Entrar_AlbaCUltraCheckEditor"
        Me.Cambiar_PVP_Entrar_AlbaCUltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Cambiar_PVP_Entrar_AlbaCUltraCheckEditor.TabIndex = 84
        '
        'CaMenu
        '
        Me.CaMenu.Location = New System.Drawing.Point(492, 544)
        Me.CaMenu.Name = "CaMenu"
        Me.CaMenu.Size = New System.Drawing.Size(230, 22)
        Me.CaMenu.TabIndex = 85
        '
        'Campo1Label
        '
        Me.Campo1Label.Location = New System.Drawing.Point(732, 544)
        Me.Campo1Label.Name = "Campo1Label"
        Me.Campo1Label.Size = New System.Drawing.Size(230, 22)
        Me.Campo1Label.TabIndex = 86
        '
        'Campo2Label
        '
        Me.Campo2Label.Location = New System.Drawing.Point(12, 572)
        Me.Campo2Label.Name = "Campo2Label"
        Me.Campo2Label.Size = New System.Drawing.Size(230, 22)
        Me.Campo2Label.TabIndex = 87
        '
        'Canjeable_PuntosUltraCheckEditor
        '
        Me.Canjeable_PuntosUltraCheckEditor.Location = New System.Drawing.Point(252, 572)
        Me.Canjeable_PuntosUltraCheckEditor.Name = "Canjeable_PuntosUltraCheckEditor"
        Me.Canjeable_PuntosUltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Canjeable_PuntosUltraCheckEditor.TabIndex = 88
        '
        'Cantidad_Descontar_Proporcion_2Label
        '
        Me.Cantidad_Descontar_Proporcion_2Label.Location = New System.Drawing.Point(492, 572)
        Me.Cantidad_Descontar_Proporcion_2Label.Name = "Cantidad_Descontar_Proporcion_2Label"
        Me.Cantidad_Descontar_Proporcion_2Label.Size = New System.Drawing.Size(230, 22)
        Me.Cantidad_Descontar_Proporcion_2Label.TabIndex = 89
        '
        'Cantidad_Descontar_Proporcion_2UltraMaskedEdit
        '
        Me.Cantidad_Descontar_Proporcion_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Cantidad_Descontar_Proporcion_2", True))
        Me.Cantidad_Descontar_Proporcion_2UltraMaskedEdit.Location = New System.Drawing.Point(732, 572)
        Me.Cantidad_Descontar_Proporcion_2UltraMaskedEdit.Name = "Cantidad_Descontar_Proporcion_2UltraMaskedEdit"
        Me.Cantidad_Descontar_Proporcion_2UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Cantidad_Descontar_Proporcion_2UltraMaskedEdit.TabIndex = 90
        '
        'Cantidad_Descontar_Proporcion_3UltraMaskedEdit
        '
        Me.Cantidad_Descontar_Proporcion_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Cantidad_Descontar_Proporcion_3", True))
        Me.Cantidad_Descontar_Proporcion_3UltraMaskedEdit.Location = New System.Drawing.Point(12, 600)
        Me.Cantidad_Descontar_Proporcion_3UltraMaskedEdit.Name = "Cantidad_Descontar_Proporcion_3UltraMaskedEdit"
        Me.Cantidad_Descontar_Proporcion_3UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Cantidad_Descontar_Proporcion_3UltraMaskedEdit.TabIndex = 91
        '
        'Cantidad_Descontar_Proporcion_4UltraMaskedEdit
        '
        Me.Cantidad_Descontar_Proporcion_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Cantidad_Descontar_Proporcion_4", True))
        Me.Cantidad_Descontar_Proporcion_4UltraMaskedEdit.Location = New System.Drawing.Point(252, 600)
        Me.Cantidad_Descontar_Proporcion_4UltraMaskedEdit.Name = "Cantidad_Descontar_Proporcion_4UltraMaskedEdit"
        Me.Cantidad_Descontar_Proporcion_4UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Cantidad_Descontar_Proporcion_4UltraMaskedEdit.TabIndex = 92
        '
        'Cantidad_Descontar_Proporcion_5UltraMaskedEdit
        '
        Me.Cantidad_Descontar_Proporcion_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Cantidad_Descontar_Proporcion_5", True))
        Me.Cantidad_Descontar_Proporcion_5UltraMaskedEdit.Location = New System.Drawing.Point(492, 600)
        Me.Cantidad_Descontar_Proporcion_5UltraMaskedEdit.Name = "Cantidad_Descontar_Proporcion_5UltraMaskedEdit"
        Me.Cantidad_Descontar_Proporcion_5UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Cantidad_Descontar_Proporcion_5UltraMaskedEdit.TabIndex = 93
        '
        'Cantidad_Descontar_Proporcion_6UltraMaskedEdit
        '
        Me.Cantidad_Descontar_Proporcion_6UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Cantidad_Descontar_Proporcion_6", True))
        Me.Cantidad_Descontar_Proporcion_6UltraMaskedEdit.Location = New System.Drawing.Point(732, 600)
        Me.Cantidad_Descontar_Proporcion_6UltraMaskedEdit.Name = "Cantidad_Descontar_Proporcion_6UltraMaskedEdit"
        Me.Cantidad_Descontar_Proporcion_6UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Cantidad_Descontar_Proporcion_6UltraMaskedEdit.TabIndex = 94
        '
        'Cantidad_Descontar_Proporcion_7UltraMaskedEdit
        '
        Me.Cantidad_Descontar_Proporcion_7UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Cantidad_Descontar_Proporcion_7", True))
        Me.Cantidad_Descontar_Proporcion_7UltraMaskedEdit.Location = New System.Drawing.Point(12, 628)
        Me.Cantidad_Descontar_Proporcion_7UltraMaskedEdit.Name = "Cantidad_Descontar_Proporcion_7UltraMaskedEdit"
        Me.Cantidad_Descontar_Proporcion_7UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Cantidad_Descontar_Proporcion_7UltraMaskedEdit.TabIndex = 95
        '
        'Cantidad_Descontar_Proporcion_8UltraMaskedEdit
        '
        Me.Cantidad_Descontar_Proporcion_8UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Cantidad_Descontar_Proporcion_8", True))
        Me.Cantidad_Descontar_Proporcion_8UltraMaskedEdit.Location = New System.Drawing.Point(252, 628)
        Me.Cantidad_Descontar_Proporcion_8UltraMaskedEdit.Name = "Cantidad_Descontar_Proporcion_8UltraMaskedEdit"
        Me.Cantidad_Descontar_Proporcion_8UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Cantidad_Descontar_Proporcion_8UltraMaskedEdit.TabIndex = 96
        '
        'Cantidad_Descontar_Proporcion_9UltraMaskedEdit
        '
        Me.Cantidad_Descontar_Proporcion_9UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Cantidad_Descontar_Proporcion_9", True))
        Me.Cantidad_Descontar_Proporcion_9UltraMaskedEdit.Location = New System.Drawing.Point(492, 628)
        Me.Cantidad_Descontar_Proporcion_9UltraMaskedEdit.Name = "Cantidad_Descontar_Proporcion_9UltraMaskedEdit"
        Me.Cantidad_Descontar_Proporcion_9UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Cantidad_Descontar_Proporcion_9UltraMaskedEdit.TabIndex = 97
        '
        'CaPack
        '
        Me.CaPack.Location = New System.Drawing.Point(732, 628)
        Me.CaPack.Name = "CaPack"
        Me.CaPack.Size = New System.Drawing.Size(230, 22)
        Me.CaPack.TabIndex = 98
        '
        'CaPack2
        '
        Me.CaPack2.Location = New System.Drawing.Point(12, 656)
        Me.CaPack2.Name = "CaPack2"
        Me.CaPack2.Size = New System.Drawing.Size(230, 22)
        Me.CaPack2.TabIndex = 99
        '
        'CaPerfilSuplemento
        '
        Me.CaPerfilSuplemento.Location = New System.Drawing.Point(252, 656)
        Me.CaPerfilSuplemento.Name = "CaPerfilSuplemento"
        Me.CaPerfilSuplemento.Size = New System.Drawing.Size(230, 22)
        Me.CaPerfilSuplemento.TabIndex = 100
        '
        'CaPerfilSuplementoAc
        '
        Me.CaPerfilSuplementoAc.Location = New System.Drawing.Point(492, 656)
        Me.CaPerfilSuplementoAc.Name = "CaPerfilSuplementoAc"
        Me.CaPerfilSuplementoAc.Size = New System.Drawing.Size(230, 22)
        Me.CaPerfilSuplementoAc.TabIndex = 101
        '
        'CaSugerencia
        '
        Me.CaSugerencia.Location = New System.Drawing.Point(732, 656)
        Me.CaSugerencia.Name = "CaSugerencia"
        Me.CaSugerencia.Size = New System.Drawing.Size(230, 22)
        Me.CaSugerencia.TabIndex = 102
        '
        'CaSugerenciaBuscar
        '
        Me.CaSugerenciaBuscar.Location = New System.Drawing.Point(12, 684)
        Me.CaSugerenciaBuscar.Name = "CaSugerenciaBuscar"
        Me.CaSugerenciaBuscar.Size = New System.Drawing.Size(230, 22)
        Me.CaSugerenciaBuscar.TabIndex = 103
        '
        'cFechas
        '
        Me.cFechas.Location = New System.Drawing.Point(252, 684)
        Me.cFechas.Name = "cFechas"
        Me.cFechas.Size = New System.Drawing.Size(230, 22)
        Me.cFechas.TabIndex = 104
        '
        'cmbRegimenIvaForzado
        '
        Me.cmbRegimenIvaForzado.Location = New System.Drawing.Point(492, 684)
        Me.cmbRegimenIvaForzado.Name = "cmbRegimenIvaForzado"
        Me.cmbRegimenIvaForzado.Size = New System.Drawing.Size(230, 22)
        Me.cmbRegimenIvaForzado.TabIndex = 105
        '
        'CmbRegimenIvaForzadoDos
        '
        Me.CmbRegimenIvaForzadoDos.Location = New System.Drawing.Point(732, 684)
        Me.CmbRegimenIvaForzadoDos.Name = "CmbRegimenIvaForzadoDos"
        Me.CmbRegimenIvaForzadoDos.Size = New System.Drawing.Size(230, 22)
        Me.CmbRegimenIvaForzadoDos.TabIndex = 106
        '
        'Cocina1Label
        '
        Me.Cocina1Label.Location = New System.Drawing.Point(12, 712)
        Me.Cocina1Label.Name = "Cocina1Label"
        Me.Cocina1Label.Size = New System.Drawing.Size(230, 22)
        Me.Cocina1Label.TabIndex = 107
        '
        'Cocina2Label
        '
        Me.Cocina2Label.Location = New System.Drawing.Point(252, 712)
        Me.Cocina2Label.Name = "Cocina2Label"
        Me.Cocina2Label.Size = New System.Drawing.Size(230, 22)
        Me.Cocina2Label.TabIndex = 108
        '
        'Cod_Depto_Aplicar
        '
        Me.Cod_Depto_Aplicar.Location = New System.Drawing.Point(492, 712)
        Me.Cod_Depto_Aplicar.Name = "Cod_Depto_Aplicar"
        Me.Cod_Depto_Aplicar.Size = New System.Drawing.Size(230, 22)
        Me.Cod_Depto_Aplicar.TabIndex = 109
        '
        'Cod_Depto_Venta
        '
        Me.Cod_Depto_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Cod_Depto_Venta", True))
        Me.Cod_Depto_Venta.Location = New System.Drawing.Point(732, 712)
        Me.Cod_Depto_Venta.Name = "Cod_Depto_Venta"
        Me.Cod_Depto_Venta.Size = New System.Drawing.Size(230, 22)
        Me.Cod_Depto_Venta.TabIndex = 110
        '
        'Cod_Depto_VentaLabel
        '
        Me.Cod_Depto_VentaLabel.Location = New System.Drawing.Point(12, 740)
        Me.Cod_Depto_VentaLabel.Name = "Cod_Depto_VentaLabel"
        Me.Cod_Depto_VentaLabel.Size = New System.Drawing.Size(230, 22)
        Me.Cod_Depto_VentaLabel.TabIndex = 111
        '
        'Cod_Familia
        '
        Me.Cod_Familia.Location = New System.Drawing.Point(252, 740)
        Me.Cod_Familia.Name = "Cod_Familia"
        Me.Cod_Familia.Size = New System.Drawing.Size(230, 22)
        Me.Cod_Familia.TabIndex = 112
        '
        'Cod_Iva
        '
        Me.Cod_Iva.Location = New System.Drawing.Point(492, 740)
        Me.Cod_Iva.Name = "Cod_Iva"
        Me.Cod_Iva.Size = New System.Drawing.Size(230, 22)
        Me.Cod_Iva.TabIndex = 113
        '
        'Cod_IvaVentaTPV
        '
        Me.Cod_IvaVentaTPV.Location = New System.Drawing.Point(732, 740)
        Me.Cod_IvaVentaTPV.Name = "Cod_IvaVentaTPV"
        Me.Cod_IvaVentaTPV.Size = New System.Drawing.Size(230, 22)
        Me.Cod_IvaVentaTPV.TabIndex = 114
        '
        'Cod_SubFamilia
        '
        Me.Cod_SubFamilia.Location = New System.Drawing.Point(12, 768)
        Me.Cod_SubFamilia.Name = "Cod_SubFamilia"
        Me.Cod_SubFamilia.Size = New System.Drawing.Size(230, 22)
        Me.Cod_SubFamilia.TabIndex = 115
        '
        'CodAlergias
        '
        Me.CodAlergias.Location = New System.Drawing.Point(12, 12)
        Me.CodAlergias.Name = "CodAlergias"
        Me.CodAlergias.Size = New System.Drawing.Size(900, 160)
        Me.CodAlergias.TabIndex = 116
        '
        'CodAlm
        '
        Me.CodAlm.Location = New System.Drawing.Point(12, 12)
        Me.CodAlm.Name = "CodAlm"
        Me.CodAlm.Size = New System.Drawing.Size(900, 160)
        Me.CodAlm.TabIndex = 117
        '
        'CodAux
        '
        Me.CodAux.Location = New System.Drawing.Point(12, 12)
        Me.CodAux.Name = "CodAux"
        Me.CodAux.Size = New System.Drawing.Size(900, 160)
        Me.CodAux.TabIndex = 118
        '
        'CodCombinacionesTyC
        '
        Me.CodCombinacionesTyC.Location = New System.Drawing.Point(12, 12)
        Me.CodCombinacionesTyC.Name = "CodCombinacionesTyC"
        Me.CodCombinacionesTyC.Size = New System.Drawing.Size(900, 160)
        Me.CodCombinacionesTyC.TabIndex = 119
        '
        'CodDefinicionTyC_1
        '
        Me.CodDefinicionTyC_1.Location = New System.Drawing.Point(12, 12)
        Me.CodDefinicionTyC_1.Name = "CodDefinicionTyC_1"
        Me.CodDefinicionTyC_1.Size = New System.Drawing.Size(900, 160)
        Me.CodDefinicionTyC_1.TabIndex = 120
        '
        'CodDefinicionTyC_2
        '
        Me.CodDefinicionTyC_2.Location = New System.Drawing.Point(12, 12)
        Me.CodDefinicionTyC_2.Name = "CodDefinicionTyC_2"
        Me.CodDefinicionTyC_2.Size = New System.Drawing.Size(900, 160)
        Me.CodDefinicionTyC_2.TabIndex = 121
        '
        'CodDefinicionTyC_3
        '
        Me.CodDefinicionTyC_3.Location = New System.Drawing.Point(12, 12)
        Me.CodDefinicionTyC_3.Name = "CodDefinicionTyC_3"
        Me.CodDefinicionTyC_3.Size = New System.Drawing.Size(900, 160)
        Me.CodDefinicionTyC_3.TabIndex = 122
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(252, 768)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(230, 22)
        Me.Codigo.TabIndex = 123
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.Location = New System.Drawing.Point(492, 768)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(230, 22)
        Me.CodigoBuscar.TabIndex = 124
        '
        'CodigoLabel
        '
        Me.CodigoLabel.Location = New System.Drawing.Point(732, 768)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(230, 22)
        Me.CodigoLabel.TabIndex = 125
        '
        'Codigo_Articulo_CombinadoUltraTextEditor
        '
        Me.Codigo_Articulo_CombinadoUltraTextEditor.Location = New System.Drawing.Point(12, 796)
        Me.Codigo_Articulo_CombinadoUltraTextEditor.Name = "Codigo_Articulo_CombinadoUltraTextEditor"
        Me.Codigo_Articulo_CombinadoUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_Articulo_CombinadoUltraTextEditor.TabIndex = 126
        '
        'Codigo_ConfigGuardarropa
        '
        Me.Codigo_ConfigGuardarropa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Codigo_ConfigGuardarropa", True))
        Me.Codigo_ConfigGuardarropa.Location = New System.Drawing.Point(252, 796)
        Me.Codigo_ConfigGuardarropa.Name = "Codigo_ConfigGuardarropa"
        Me.Codigo_ConfigGuardarropa.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_ConfigGuardarropa.TabIndex = 127
        '
        'Codigo_ConfigGuardarropaBuscar
        '
        Me.Codigo_ConfigGuardarropaBuscar.Location = New System.Drawing.Point(492, 796)
        Me.Codigo_ConfigGuardarropaBuscar.Name = "Codigo_ConfigGuardarropaBuscar"
        Me.Codigo_ConfigGuardarropaBuscar.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_ConfigGuardarropaBuscar.TabIndex = 128
        '
        'Codigo_ConfigGuardarropaLabelLookup
        '
        Me.Codigo_ConfigGuardarropaLabelLookup.Location = New System.Drawing.Point(732, 796)
        Me.Codigo_ConfigGuardarropaLabelLookup.Name = "Codigo_ConfigGuardarropaLabelLookup"
        Me.Codigo_ConfigGuardarropaLabelLookup.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_ConfigGuardarropaLabelLookup.TabIndex = 129
        '
        'Codigo_Depto_Asoc_CombinadoLabel
        '
        Me.Codigo_Depto_Asoc_CombinadoLabel.Location = New System.Drawing.Point(12, 824)
        Me.Codigo_Depto_Asoc_CombinadoLabel.Name = "Codigo_Depto_Asoc_CombinadoLabel"
        Me.Codigo_Depto_Asoc_CombinadoLabel.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_Depto_Asoc_CombinadoLabel.TabIndex = 130
        '
        'Codigo_FabricanteCombo
        '
        Me.Codigo_FabricanteCombo.Location = New System.Drawing.Point(252, 824)
        Me.Codigo_FabricanteCombo.Name = "Codigo_FabricanteCombo"
        Me.Codigo_FabricanteCombo.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_FabricanteCombo.TabIndex = 131
        '
        'Codigo_Familia_CombinadoUltraCombo
        '
        Me.Codigo_Familia_CombinadoUltraCombo.Location = New System.Drawing.Point(492, 824)
        Me.Codigo_Familia_CombinadoUltraCombo.Name = "Codigo_Familia_CombinadoUltraCombo"
        Me.Codigo_Familia_CombinadoUltraCombo.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_Familia_CombinadoUltraCombo.TabIndex = 132
        '
        'Codigo_FamiliaCombo
        '
        Me.Codigo_FamiliaCombo.Location = New System.Drawing.Point(732, 824)
        Me.Codigo_FamiliaCombo.Name = "Codigo_FamiliaCombo"
        Me.Codigo_FamiliaCombo.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_FamiliaCombo.TabIndex = 133
        '
        'Codigo_GenericoCombo
        '
        Me.Codigo_GenericoCombo.Location = New System.Drawing.Point(12, 852)
        Me.Codigo_GenericoCombo.Name = "Codigo_GenericoCombo"
        Me.Codigo_GenericoCombo.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_GenericoCombo.TabIndex = 134
        '
        'Codigo_IVA_HosteleriaDos
        '
        Me.Codigo_IVA_HosteleriaDos.Location = New System.Drawing.Point(252, 852)
        Me.Codigo_IVA_HosteleriaDos.Name = "Codigo_IVA_HosteleriaDos"
        Me.Codigo_IVA_HosteleriaDos.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_IVA_HosteleriaDos.TabIndex = 135
        '
        'Codigo_IVA_Venta
        '
        Me.Codigo_IVA_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Codigo_IVA_Venta", True))
        Me.Codigo_IVA_Venta.Location = New System.Drawing.Point(492, 852)
        Me.Codigo_IVA_Venta.Name = "Codigo_IVA_Venta"
        Me.Codigo_IVA_Venta.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_IVA_Venta.TabIndex = 136
        '
        'Codigo_IVA_VentaBuscar
        '
        Me.Codigo_IVA_VentaBuscar.Location = New System.Drawing.Point(732, 852)
        Me.Codigo_IVA_VentaBuscar.Name = "Codigo_IVA_VentaBuscar"
        Me.Codigo_IVA_VentaBuscar.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_IVA_VentaBuscar.TabIndex = 137
        '
        'Codigo_IVA_VentaLabelLookup
        '
        Me.Codigo_IVA_VentaLabelLookup.Location = New System.Drawing.Point(12, 880)
        Me.Codigo_IVA_VentaLabelLookup.Name = "Codigo_IVA_VentaLabelLookup"
        Me.Codigo_IVA_VentaLabelLookup.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_IVA_VentaLabelLookup.TabIndex = 138
        '
        'Codigo_Marca
        '
        Me.Codigo_Marca.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Codigo_Marca", True))
        Me.Codigo_Marca.Location = New System.Drawing.Point(252, 880)
        Me.Codigo_Marca.Name = "Codigo_Marca"
        Me.Codigo_Marca.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_Marca.TabIndex = 139
        '
        'Codigo_MarcaLabel
        '
        Me.Codigo_MarcaLabel.Location = New System.Drawing.Point(492, 880)
        Me.Codigo_MarcaLabel.Name = "Codigo_MarcaLabel"
        Me.Codigo_MarcaLabel.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_MarcaLabel.TabIndex = 140
        '
        'Codigo_MarcaLabelLookup
        '
        Me.Codigo_MarcaLabelLookup.Location = New System.Drawing.Point(732, 880)
        Me.Codigo_MarcaLabelLookup.Name = "Codigo_MarcaLabelLookup"
        Me.Codigo_MarcaLabelLookup.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_MarcaLabelLookup.TabIndex = 141
        '
        'Codigo_Perfil_ComentarioLabel
        '
        Me.Codigo_Perfil_ComentarioLabel.Location = New System.Drawing.Point(12, 908)
        Me.Codigo_Perfil_ComentarioLabel.Name = "Codigo_Perfil_ComentarioLabel"
        Me.Codigo_Perfil_ComentarioLabel.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_Perfil_ComentarioLabel.TabIndex = 142
        '
        'Codigo_PluUltraTextEditor
        '
        Me.Codigo_PluUltraTextEditor.Location = New System.Drawing.Point(252, 908)
        Me.Codigo_PluUltraTextEditor.Name = "Codigo_PluUltraTextEditor"
        Me.Codigo_PluUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_PluUltraTextEditor.TabIndex = 143
        '
        'Codigo_SeccionUltraCombo
        '
        Me.Codigo_SeccionUltraCombo.Location = New System.Drawing.Point(492, 908)
        Me.Codigo_SeccionUltraCombo.Name = "Codigo_SeccionUltraCombo"
        Me.Codigo_SeccionUltraCombo.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_SeccionUltraCombo.TabIndex = 144
        '
        'Codigo_SubfamiliaCombo
        '
        Me.Codigo_SubfamiliaCombo.Location = New System.Drawing.Point(732, 908)
        Me.Codigo_SubfamiliaCombo.Name = "Codigo_SubfamiliaCombo"
        Me.Codigo_SubfamiliaCombo.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_SubfamiliaCombo.TabIndex = 145
        '
        'Codigo_TemporadaCombo
        '
        Me.Codigo_TemporadaCombo.Location = New System.Drawing.Point(12, 936)
        Me.Codigo_TemporadaCombo.Name = "Codigo_TemporadaCombo"
        Me.Codigo_TemporadaCombo.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_TemporadaCombo.TabIndex = 146
        '
        'Codigo_TipoArticulo
        '
        Me.Codigo_TipoArticulo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Codigo_TipoArticulo", True))
        Me.Codigo_TipoArticulo.Location = New System.Drawing.Point(252, 936)
        Me.Codigo_TipoArticulo.Name = "Codigo_TipoArticulo"
        Me.Codigo_TipoArticulo.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_TipoArticulo.TabIndex = 147
        '
        'Codigo_TipoArticuloBuscar
        '
        Me.Codigo_TipoArticuloBuscar.Location = New System.Drawing.Point(492, 936)
        Me.Codigo_TipoArticuloBuscar.Name = "Codigo_TipoArticuloBuscar"
        Me.Codigo_TipoArticuloBuscar.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_TipoArticuloBuscar.TabIndex = 148
        '
        'Codigo_TipoArticuloLabel
        '
        Me.Codigo_TipoArticuloLabel.Location = New System.Drawing.Point(732, 936)
        Me.Codigo_TipoArticuloLabel.Name = "Codigo_TipoArticuloLabel"
        Me.Codigo_TipoArticuloLabel.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_TipoArticuloLabel.TabIndex = 149
        '
        'Codigo_TipoArticuloLabelLookup
        '
        Me.Codigo_TipoArticuloLabelLookup.Location = New System.Drawing.Point(12, 964)
        Me.Codigo_TipoArticuloLabelLookup.Name = "Codigo_TipoArticuloLabelLookup"
        Me.Codigo_TipoArticuloLabelLookup.Size = New System.Drawing.Size(230, 22)
        Me.Codigo_TipoArticuloLabelLookup.TabIndex = 150
        '
        'CodigoAlternativoLabel
        '
        Me.CodigoAlternativoLabel.Location = New System.Drawing.Point(252, 964)
        Me.CodigoAlternativoLabel.Name = "CodigoAlternativoLabel"
        Me.CodigoAlternativoLabel.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAlternativoLabel.TabIndex = 151
        '
        'CodigoAsocLabel
        '
        Me.CodigoAsocLabel.Location = New System.Drawing.Point(492, 964)
        Me.CodigoAsocLabel.Name = "CodigoAsocLabel"
        Me.CodigoAsocLabel.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocLabel.TabIndex = 152
        '
        'CodigoAsocBono
        '
        Me.CodigoAsocBono.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "CodigoAsocBono", True))
        Me.CodigoAsocBono.Location = New System.Drawing.Point(732, 964)
        Me.CodigoAsocBono.Name = "CodigoAsocBono"
        Me.CodigoAsocBono.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocBono.TabIndex = 153
        '
        'CodigoAsocBonoBuscar
        '
        Me.CodigoAsocBonoBuscar.Location = New System.Drawing.Point(12, 992)
        Me.CodigoAsocBonoBuscar.Name = "CodigoAsocBonoBuscar"
        Me.CodigoAsocBonoBuscar.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocBonoBuscar.TabIndex = 154
        '
        'CodigoAsocBonoLabel
        '
        Me.CodigoAsocBonoLabel.Location = New System.Drawing.Point(252, 992)
        Me.CodigoAsocBonoLabel.Name = "CodigoAsocBonoLabel"
        Me.CodigoAsocBonoLabel.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocBonoLabel.TabIndex = 155
        '
        'CodigoAsocBonoMto
        '
        Me.CodigoAsocBonoMto.Location = New System.Drawing.Point(492, 992)
        Me.CodigoAsocBonoMto.Name = "CodigoAsocBonoMto"
        Me.CodigoAsocBonoMto.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocBonoMto.TabIndex = 156
        '
        'CodigoAsocComentarios
        '
        Me.CodigoAsocComentarios.Location = New System.Drawing.Point(732, 992)
        Me.CodigoAsocComentarios.Name = "CodigoAsocComentarios"
        Me.CodigoAsocComentarios.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocComentarios.TabIndex = 157
        '
        'CodigoAsocFastFood
        '
        Me.CodigoAsocFastFood.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "CodigoAsocFastFood", True))
        Me.CodigoAsocFastFood.Location = New System.Drawing.Point(12, 1020)
        Me.CodigoAsocFastFood.Name = "CodigoAsocFastFood"
        Me.CodigoAsocFastFood.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocFastFood.TabIndex = 158
        '
        'CodigoAsocMenu
        '
        Me.CodigoAsocMenu.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "CodigoAsocMenu", True))
        Me.CodigoAsocMenu.Location = New System.Drawing.Point(252, 1020)
        Me.CodigoAsocMenu.Name = "CodigoAsocMenu"
        Me.CodigoAsocMenu.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocMenu.TabIndex = 159
        '
        'CodigoAsocPack
        '
        Me.CodigoAsocPack.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "CodigoAsocPack", True))
        Me.CodigoAsocPack.Location = New System.Drawing.Point(492, 1020)
        Me.CodigoAsocPack.Name = "CodigoAsocPack"
        Me.CodigoAsocPack.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocPack.TabIndex = 160
        '
        'CodigoAsocPackBuscar
        '
        Me.CodigoAsocPackBuscar.Location = New System.Drawing.Point(732, 1020)
        Me.CodigoAsocPackBuscar.Name = "CodigoAsocPackBuscar"
        Me.CodigoAsocPackBuscar.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocPackBuscar.TabIndex = 161
        '
        'CodigoAsocPackBuscar2
        '
        Me.CodigoAsocPackBuscar2.Location = New System.Drawing.Point(12, 1048)
        Me.CodigoAsocPackBuscar2.Name = "CodigoAsocPackBuscar2"
        Me.CodigoAsocPackBuscar2.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocPackBuscar2.TabIndex = 162
        '
        'CodigoAsocPackReceta
        '
        Me.CodigoAsocPackReceta.Location = New System.Drawing.Point(252, 1048)
        Me.CodigoAsocPackReceta.Name = "CodigoAsocPackReceta"
        Me.CodigoAsocPackReceta.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocPackReceta.TabIndex = 163
        '
        'CodigoAsocPerfilSuplementos
        '
        Me.CodigoAsocPerfilSuplementos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "CodigoAsocPerfilSuplementos", True))
        Me.CodigoAsocPerfilSuplementos.Location = New System.Drawing.Point(492, 1048)
        Me.CodigoAsocPerfilSuplementos.Name = "CodigoAsocPerfilSuplementos"
        Me.CodigoAsocPerfilSuplementos.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocPerfilSuplementos.TabIndex = 164
        '
        'CodigoAsocPerfilSuplementosBuscar
        '
        Me.CodigoAsocPerfilSuplementosBuscar.Location = New System.Drawing.Point(732, 1048)
        Me.CodigoAsocPerfilSuplementosBuscar.Name = "CodigoAsocPerfilSuplementosBuscar"
        Me.CodigoAsocPerfilSuplementosBuscar.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocPerfilSuplementosBuscar.TabIndex = 165
        '
        'CodigoAsocPerfilSuplementosBuscarAc
        '
        Me.CodigoAsocPerfilSuplementosBuscarAc.Location = New System.Drawing.Point(12, 1076)
        Me.CodigoAsocPerfilSuplementosBuscarAc.Name = "CodigoAsocPerfilSuplementosBuscarAc"
        Me.CodigoAsocPerfilSuplementosBuscarAc.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocPerfilSuplementosBuscarAc.TabIndex = 166
        '
        'CodigoAsocSugerencias
        '
        Me.CodigoAsocSugerencias.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "CodigoAsocSugerencias", True))
        Me.CodigoAsocSugerencias.Location = New System.Drawing.Point(252, 1076)
        Me.CodigoAsocSugerencias.Name = "CodigoAsocSugerencias"
        Me.CodigoAsocSugerencias.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocSugerencias.TabIndex = 167
        '
        'CodigoAsocTipoMenu
        '
        Me.CodigoAsocTipoMenu.Location = New System.Drawing.Point(492, 1076)
        Me.CodigoAsocTipoMenu.Name = "CodigoAsocTipoMenu"
        Me.CodigoAsocTipoMenu.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocTipoMenu.TabIndex = 168
        '
        'CodigoAsocTratamiento
        '
        Me.CodigoAsocTratamiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "CodigoAsocTratamiento", True))
        Me.CodigoAsocTratamiento.Location = New System.Drawing.Point(732, 1076)
        Me.CodigoAsocTratamiento.Name = "CodigoAsocTratamiento"
        Me.CodigoAsocTratamiento.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocTratamiento.TabIndex = 169
        '
        'CodigoAsocTratamientoBuscar
        '
        Me.CodigoAsocTratamientoBuscar.Location = New System.Drawing.Point(12, 1104)
        Me.CodigoAsocTratamientoBuscar.Name = "CodigoAsocTratamientoBuscar"
        Me.CodigoAsocTratamientoBuscar.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocTratamientoBuscar.TabIndex = 170
        '
        'CodigoAsocTratamientoLabel
        '
        Me.CodigoAsocTratamientoLabel.Location = New System.Drawing.Point(252, 1104)
        Me.CodigoAsocTratamientoLabel.Name = "CodigoAsocTratamientoLabel"
        Me.CodigoAsocTratamientoLabel.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocTratamientoLabel.TabIndex = 171
        '
        'CodigoAsocTratamientoMto
        '
        Me.CodigoAsocTratamientoMto.Location = New System.Drawing.Point(492, 1104)
        Me.CodigoAsocTratamientoMto.Name = "CodigoAsocTratamientoMto"
        Me.CodigoAsocTratamientoMto.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAsocTratamientoMto.TabIndex = 172
        '
        'CodigoAuxLabel
        '
        Me.CodigoAuxLabel.Location = New System.Drawing.Point(732, 1104)
        Me.CodigoAuxLabel.Name = "CodigoAuxLabel"
        Me.CodigoAuxLabel.Size = New System.Drawing.Size(230, 22)
        Me.CodigoAuxLabel.TabIndex = 173
        '
        'CodigoBarrasUltraTextEditor
        '
        Me.CodigoBarrasUltraTextEditor.Location = New System.Drawing.Point(12, 1132)
        Me.CodigoBarrasUltraTextEditor.Name = "CodigoBarrasUltraTextEditor"
        Me.CodigoBarrasUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.CodigoBarrasUltraTextEditor.TabIndex = 174
        '
        'COdigoBonoLabelLookup
        '
        Me.COdigoBonoLabelLookup.Location = New System.Drawing.Point(252, 1132)
        Me.COdigoBonoLabelLookup.Name = "COdigoBonoLabelLookup"
        Me.COdigoBonoLabelLookup.Size = New System.Drawing.Size(230, 22)
        Me.COdigoBonoLabelLookup.TabIndex = 175
        '
        'CodigoProveedor
        '
        Me.CodigoProveedor.Location = New System.Drawing.Point(492, 1132)
        Me.CodigoProveedor.Name = "CodigoProveedor"
        Me.CodigoProveedor.Size = New System.Drawing.Size(230, 22)
        Me.CodigoProveedor.TabIndex = 176
        '
        'CodigoTratamientoLabelLookup
        '
        Me.CodigoTratamientoLabelLookup.Location = New System.Drawing.Point(732, 1132)
        Me.CodigoTratamientoLabelLookup.Name = "CodigoTratamientoLabelLookup"
        Me.CodigoTratamientoLabelLookup.Size = New System.Drawing.Size(230, 22)
        Me.CodigoTratamientoLabelLookup.TabIndex = 177
        '
        'CodPerfilSuplementos
        '
        Me.CodPerfilSuplementos.Location = New System.Drawing.Point(12, 12)
        Me.CodPerfilSuplementos.Name = "CodPerfilSuplementos"
        Me.CodPerfilSuplementos.Size = New System.Drawing.Size(900, 160)
        Me.CodPerfilSuplementos.TabIndex = 178
        '
        'CodProveedor
        '
        Me.CodProveedor.Location = New System.Drawing.Point(12, 12)
        Me.CodProveedor.Name = "CodProveedor"
        Me.CodProveedor.Size = New System.Drawing.Size(900, 160)
        Me.CodProveedor.TabIndex = 179
        '
        'CodPvs
        '
        Me.CodPvs.Location = New System.Drawing.Point(12, 12)
        Me.CodPvs.Name = "CodPvs"
        Me.CodPvs.Size = New System.Drawing.Size(900, 160)
        Me.CodPvs.TabIndex = 180
        '
        'CodSubTrf
        '
        Me.CodSubTrf.Location = New System.Drawing.Point(12, 12)
        Me.CodSubTrf.Name = "CodSubTrf"
        Me.CodSubTrf.Size = New System.Drawing.Size(900, 160)
        Me.CodSubTrf.TabIndex = 181
        '
        'CodTrf
        '
        Me.CodTrf.Location = New System.Drawing.Point(12, 12)
        Me.CodTrf.Name = "CodTrf"
        Me.CodTrf.Size = New System.Drawing.Size(900, 160)
        Me.CodTrf.TabIndex = 182
        '
        'CodTrfValLin
        '
        Me.CodTrfValLin.Location = New System.Drawing.Point(12, 12)
        Me.CodTrfValLin.Name = "CodTrfValLin"
        Me.CodTrfValLin.Size = New System.Drawing.Size(900, 160)
        Me.CodTrfValLin.TabIndex = 183
        '
        'Color_LetraUltraColorPicker
        '
        Me.Color_LetraUltraColorPicker.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.ArticulosBindingSource, "Color_Letra", True))
        Me.Color_LetraUltraColorPicker.Location = New System.Drawing.Point(12, 1160)
        Me.Color_LetraUltraColorPicker.Name = "Color_LetraUltraColorPicker"
        Me.Color_LetraUltraColorPicker.Size = New System.Drawing.Size(230, 22)
        Me.Color_LetraUltraColorPicker.TabIndex = 184
        '
        'Comentario_Tactil
        '
        Me.Comentario_Tactil.Location = New System.Drawing.Point(252, 1160)
        Me.Comentario_Tactil.Name = "Comentario_Tactil"
        Me.Comentario_Tactil.Size = New System.Drawing.Size(230, 22)
        Me.Comentario_Tactil.TabIndex = 185
        '
        'Comentario_TactilLabelLookup
        '
        Me.Comentario_TactilLabelLookup.Location = New System.Drawing.Point(492, 1160)
        Me.Comentario_TactilLabelLookup.Name = "Comentario_TactilLabelLookup"
        Me.Comentario_TactilLabelLookup.Size = New System.Drawing.Size(230, 22)
        Me.Comentario_TactilLabelLookup.TabIndex = 186
        '
        'Comentario_TactilLookup
        '
        Me.Comentario_TactilLookup.Location = New System.Drawing.Point(732, 1160)
        Me.Comentario_TactilLookup.Name = "Comentario_TactilLookup"
        Me.Comentario_TactilLookup.Size = New System.Drawing.Size(230, 22)
        Me.Comentario_TactilLookup.TabIndex = 187
        '
        'Comentario_TactilMto
        '
        Me.Comentario_TactilMto.Location = New System.Drawing.Point(12, 1188)
        Me.Comentario_TactilMto.Name = "Comentario_TactilMto"
        Me.Comentario_TactilMto.Size = New System.Drawing.Size(230, 22)
        Me.Comentario_TactilMto.TabIndex = 188
        '
        'Comentario_TipoEntrada1
        '
        Me.Comentario_TipoEntrada1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Comentario_TipoEntrada1", True))
        Me.Comentario_TipoEntrada1.Location = New System.Drawing.Point(252, 1188)
        Me.Comentario_TipoEntrada1.Name = "Comentario_TipoEntrada1"
        Me.Comentario_TipoEntrada1.Size = New System.Drawing.Size(230, 22)
        Me.Comentario_TipoEntrada1.TabIndex = 189
        '
        'Comentario_TipoEntrada1Label
        '
        Me.Comentario_TipoEntrada1Label.Location = New System.Drawing.Point(492, 1188)
        Me.Comentario_TipoEntrada1Label.Name = "Comentario_TipoEntrada1Label"
        Me.Comentario_TipoEntrada1Label.Size = New System.Drawing.Size(230, 22)
        Me.Comentario_TipoEntrada1Label.TabIndex = 190
        '
        'Comentario_TipoEntrada2
        '
        Me.Comentario_TipoEntrada2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Comentario_TipoEntrada2", True))
        Me.Comentario_TipoEntrada2.Location = New System.Drawing.Point(732, 1188)
        Me.Comentario_TipoEntrada2.Name = "Comentario_TipoEntrada2"
        Me.Comentario_TipoEntrada2.Size = New System.Drawing.Size(230, 22)
        Me.Comentario_TipoEntrada2.TabIndex = 191
        '
        'Comentario_TipoEntrada2Label
        '
        Me.Comentario_TipoEntrada2Label.Location = New System.Drawing.Point(12, 1216)
        Me.Comentario_TipoEntrada2Label.Name = "Comentario_TipoEntrada2Label"
        Me.Comentario_TipoEntrada2Label.Size = New System.Drawing.Size(230, 22)
        Me.Comentario_TipoEntrada2Label.TabIndex = 192
        '
        'Comentario_TipoEntrada3
        '
        Me.Comentario_TipoEntrada3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Comentario_TipoEntrada3", True))
        Me.Comentario_TipoEntrada3.Location = New System.Drawing.Point(252, 1216)
        Me.Comentario_TipoEntrada3.Name = "Comentario_TipoEntrada3"
        Me.Comentario_TipoEntrada3.Size = New System.Drawing.Size(230, 22)
        Me.Comentario_TipoEntrada3.TabIndex = 193
        '
        'Comentario_TipoEntrada3Label
        '
        Me.Comentario_TipoEntrada3Label.Location = New System.Drawing.Point(492, 1216)
        Me.Comentario_TipoEntrada3Label.Name = "Comentario_TipoEntrada3Label"
        Me.Comentario_TipoEntrada3Label.Size = New System.Drawing.Size(230, 22)
        Me.Comentario_TipoEntrada3Label.TabIndex = 194
        '
        'ComentariosJalsavelnda
        '
        Me.ComentariosJalsavelnda.Location = New System.Drawing.Point(732, 1216)
        Me.ComentariosJalsavelnda.Name = "ComentariosJalsavelnda"
        Me.ComentariosJalsavelnda.Size = New System.Drawing.Size(230, 22)
        Me.ComentariosJalsavelnda.TabIndex = 195
        '
        'ComentariosJalsavelndaLookup
        '
        Me.ComentariosJalsavelndaLookup.Location = New System.Drawing.Point(12, 1244)
        Me.ComentariosJalsavelndaLookup.Name = "ComentariosJalsavelndaLookup"
        Me.ComentariosJalsavelndaLookup.Size = New System.Drawing.Size(230, 22)
        Me.ComentariosJalsavelndaLookup.TabIndex = 196
        '
        'ComentariosJalsavelndaMto
        '
        Me.ComentariosJalsavelndaMto.Location = New System.Drawing.Point(252, 1244)
        Me.ComentariosJalsavelndaMto.Name = "ComentariosJalsavelndaMto"
        Me.ComentariosJalsavelndaMto.Size = New System.Drawing.Size(230, 22)
        Me.ComentariosJalsavelndaMto.TabIndex = 197
        '
        'ComentariosSyleNex
        '
        Me.ComentariosSyleNex.Location = New System.Drawing.Point(492, 1244)
        Me.ComentariosSyleNex.Name = "ComentariosSyleNex"
        Me.ComentariosSyleNex.Size = New System.Drawing.Size(230, 22)
        Me.ComentariosSyleNex.TabIndex = 198
        '
        'ComentariosSyleNexLookup
        '
        Me.ComentariosSyleNexLookup.Location = New System.Drawing.Point(732, 1244)
        Me.ComentariosSyleNexLookup.Name = "ComentariosSyleNexLookup"
        Me.ComentariosSyleNexLookup.Size = New System.Drawing.Size(230, 22)
        Me.ComentariosSyleNexLookup.TabIndex = 199
        '
        'ComentariosSyleNexMto
        '
        Me.ComentariosSyleNexMto.Location = New System.Drawing.Point(12, 1272)
        Me.ComentariosSyleNexMto.Name = "ComentariosSyleNexMto"
        Me.ComentariosSyleNexMto.Size = New System.Drawing.Size(230, 22)
        Me.ComentariosSyleNexMto.TabIndex = 200
        '
        'ComisionLabel
        '
        Me.ComisionLabel.Location = New System.Drawing.Point(252, 1272)
        Me.ComisionLabel.Name = "ComisionLabel"
        Me.ComisionLabel.Size = New System.Drawing.Size(230, 22)
        Me.ComisionLabel.TabIndex = 201
        '
        'ConceptoLabel
        '
        Me.ConceptoLabel.Location = New System.Drawing.Point(492, 1272)
        Me.ConceptoLabel.Name = "ConceptoLabel"
        Me.ConceptoLabel.Size = New System.Drawing.Size(230, 22)
        Me.ConceptoLabel.TabIndex = 202
        '
        'ConfirmarCheck
        '
        Me.ConfirmarCheck.Location = New System.Drawing.Point(732, 1272)
        Me.ConfirmarCheck.Name = "ConfirmarCheck"
        Me.ConfirmarCheck.Size = New System.Drawing.Size(230, 22)
        Me.ConfirmarCheck.TabIndex = 203
        '
        'ConsumicionLabel
        '
        Me.ConsumicionLabel.Location = New System.Drawing.Point(12, 1300)
        Me.ConsumicionLabel.Name = "ConsumicionLabel"
        Me.ConsumicionLabel.Size = New System.Drawing.Size(230, 22)
        Me.ConsumicionLabel.TabIndex = 204
        '
        'Control_Precios_Albaranes
        '
        Me.Control_Precios_Albaranes.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Control_Precios_Albaranes", True))
        Me.Control_Precios_Albaranes.Location = New System.Drawing.Point(252, 1300)
        Me.Control_Precios_Albaranes.Name = "Control_Precios_Albaranes"
        Me.Control_Precios_Albaranes.Size = New System.Drawing.Size(230, 22)
        Me.Control_Precios_Albaranes.TabIndex = 205
        '
        'CosteLabel
        '
        Me.CosteLabel.Location = New System.Drawing.Point(492, 1300)
        Me.CosteLabel.Name = "CosteLabel"
        Me.CosteLabel.Size = New System.Drawing.Size(230, 22)
        Me.CosteLabel.TabIndex = 206
        '
        'Coste_Manual
        '
        Me.Coste_Manual.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Coste_Manual", True))
        Me.Coste_Manual.Location = New System.Drawing.Point(732, 1300)
        Me.Coste_Manual.Name = "Coste_Manual"
        Me.Coste_Manual.Size = New System.Drawing.Size(230, 22)
        Me.Coste_Manual.TabIndex = 207
        '
        'Coste_ManualLabel
        '
        Me.Coste_ManualLabel.Location = New System.Drawing.Point(12, 1328)
        Me.Coste_ManualLabel.Name = "Coste_ManualLabel"
        Me.Coste_ManualLabel.Size = New System.Drawing.Size(230, 22)
        Me.Coste_ManualLabel.TabIndex = 208
        '
        'CostoFinalUltraMaskedEdit
        '
        Me.CostoFinalUltraMaskedEdit.Location = New System.Drawing.Point(252, 1328)
        Me.CostoFinalUltraMaskedEdit.Name = "CostoFinalUltraMaskedEdit"
        Me.CostoFinalUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.CostoFinalUltraMaskedEdit.TabIndex = 209
        '
        'Cuenta_PGC_Compras
        '
        Me.Cuenta_PGC_Compras.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Cuenta_PGC_Compras", True))
        Me.Cuenta_PGC_Compras.Location = New System.Drawing.Point(492, 1328)
        Me.Cuenta_PGC_Compras.Name = "Cuenta_PGC_Compras"
        Me.Cuenta_PGC_Compras.Size = New System.Drawing.Size(230, 22)
        Me.Cuenta_PGC_Compras.TabIndex = 210
        '
        'Cuenta_PGC_Ventas
        '
        Me.Cuenta_PGC_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Cuenta_PGC_Ventas", True))
        Me.Cuenta_PGC_Ventas.Location = New System.Drawing.Point(732, 1328)
        Me.Cuenta_PGC_Ventas.Name = "Cuenta_PGC_Ventas"
        Me.Cuenta_PGC_Ventas.Size = New System.Drawing.Size(230, 22)
        Me.Cuenta_PGC_Ventas.TabIndex = 211
        '
        'DataGridLineasTarifasVenta
        '
        Me.DataGridLineasTarifasVenta.Location = New System.Drawing.Point(12, 12)
        Me.DataGridLineasTarifasVenta.Name = "DataGridLineasTarifasVenta"
        Me.DataGridLineasTarifasVenta.Size = New System.Drawing.Size(900, 160)
        Me.DataGridLineasTarifasVenta.TabIndex = 212
        '
        'Definicion1Label
        '
        Me.Definicion1Label.Location = New System.Drawing.Point(12, 1356)
        Me.Definicion1Label.Name = "Definicion1Label"
        Me.Definicion1Label.Size = New System.Drawing.Size(230, 22)
        Me.Definicion1Label.TabIndex = 213
        '
        'Definicion2Label
        '
        Me.Definicion2Label.Location = New System.Drawing.Point(252, 1356)
        Me.Definicion2Label.Name = "Definicion2Label"
        Me.Definicion2Label.Size = New System.Drawing.Size(230, 22)
        Me.Definicion2Label.TabIndex = 214
        '
        'Definicion3Label
        '
        Me.Definicion3Label.Location = New System.Drawing.Point(492, 1356)
        Me.Definicion3Label.Name = "Definicion3Label"
        Me.Definicion3Label.Size = New System.Drawing.Size(230, 22)
        Me.Definicion3Label.TabIndex = 215
        '
        'DeptoBuscar
        '
        Me.DeptoBuscar.Location = New System.Drawing.Point(732, 1356)
        Me.DeptoBuscar.Name = "DeptoBuscar"
        Me.DeptoBuscar.Size = New System.Drawing.Size(230, 22)
        Me.DeptoBuscar.TabIndex = 216
        '
        'DeptoMto
        '
        Me.DeptoMto.Location = New System.Drawing.Point(12, 1384)
        Me.DeptoMto.Name = "DeptoMto"
        Me.DeptoMto.Size = New System.Drawing.Size(230, 22)
        Me.DeptoMto.TabIndex = 217
        '
        'Descrip_CoccionUltraTextEditor
        '
        Me.Descrip_CoccionUltraTextEditor.Location = New System.Drawing.Point(252, 1384)
        Me.Descrip_CoccionUltraTextEditor.Name = "Descrip_CoccionUltraTextEditor"
        Me.Descrip_CoccionUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descrip_CoccionUltraTextEditor.TabIndex = 218
        '
        'Descrip_ColorUltraTextEditor
        '
        Me.Descrip_ColorUltraTextEditor.Location = New System.Drawing.Point(492, 1384)
        Me.Descrip_ColorUltraTextEditor.Name = "Descrip_ColorUltraTextEditor"
        Me.Descrip_ColorUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descrip_ColorUltraTextEditor.TabIndex = 219
        '
        'Descrip_CorteUltraTextEditor
        '
        Me.Descrip_CorteUltraTextEditor.Location = New System.Drawing.Point(732, 1384)
        Me.Descrip_CorteUltraTextEditor.Name = "Descrip_CorteUltraTextEditor"
        Me.Descrip_CorteUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descrip_CorteUltraTextEditor.TabIndex = 220
        '
        'Descrip_Etiqueta_1
        '
        Me.Descrip_Etiqueta_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descrip_Etiqueta_1", True))
        Me.Descrip_Etiqueta_1.Location = New System.Drawing.Point(12, 1412)
        Me.Descrip_Etiqueta_1.Name = "Descrip_Etiqueta_1"
        Me.Descrip_Etiqueta_1.Size = New System.Drawing.Size(230, 22)
        Me.Descrip_Etiqueta_1.TabIndex = 221
        '
        'Descrip_Etiqueta_2
        '
        Me.Descrip_Etiqueta_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descrip_Etiqueta_2", True))
        Me.Descrip_Etiqueta_2.Location = New System.Drawing.Point(252, 1412)
        Me.Descrip_Etiqueta_2.Name = "Descrip_Etiqueta_2"
        Me.Descrip_Etiqueta_2.Size = New System.Drawing.Size(230, 22)
        Me.Descrip_Etiqueta_2.TabIndex = 222
        '
        'Descrip_Etiqueta_3
        '
        Me.Descrip_Etiqueta_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descrip_Etiqueta_3", True))
        Me.Descrip_Etiqueta_3.Location = New System.Drawing.Point(492, 1412)
        Me.Descrip_Etiqueta_3.Name = "Descrip_Etiqueta_3"
        Me.Descrip_Etiqueta_3.Size = New System.Drawing.Size(230, 22)
        Me.Descrip_Etiqueta_3.TabIndex = 223
        '
        'Descrip_Etiqueta_4
        '
        Me.Descrip_Etiqueta_4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descrip_Etiqueta_4", True))
        Me.Descrip_Etiqueta_4.Location = New System.Drawing.Point(732, 1412)
        Me.Descrip_Etiqueta_4.Name = "Descrip_Etiqueta_4"
        Me.Descrip_Etiqueta_4.Size = New System.Drawing.Size(230, 22)
        Me.Descrip_Etiqueta_4.TabIndex = 224
        '
        'Descrip_Etiqueta_5
        '
        Me.Descrip_Etiqueta_5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descrip_Etiqueta_5", True))
        Me.Descrip_Etiqueta_5.Location = New System.Drawing.Point(12, 1440)
        Me.Descrip_Etiqueta_5.Name = "Descrip_Etiqueta_5"
        Me.Descrip_Etiqueta_5.Size = New System.Drawing.Size(230, 22)
        Me.Descrip_Etiqueta_5.TabIndex = 225
        '
        'Descrip_Etiqueta_6
        '
        Me.Descrip_Etiqueta_6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descrip_Etiqueta_6", True))
        Me.Descrip_Etiqueta_6.Location = New System.Drawing.Point(252, 1440)
        Me.Descrip_Etiqueta_6.Name = "Descrip_Etiqueta_6"
        Me.Descrip_Etiqueta_6.Size = New System.Drawing.Size(230, 22)
        Me.Descrip_Etiqueta_6.TabIndex = 226
        '
        'Descrip_PlatoUltraTextEditor
        '
        Me.Descrip_PlatoUltraTextEditor.Location = New System.Drawing.Point(492, 1440)
        Me.Descrip_PlatoUltraTextEditor.Name = "Descrip_PlatoUltraTextEditor"
        Me.Descrip_PlatoUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descrip_PlatoUltraTextEditor.TabIndex = 227
        '
        'Descrip_SalsaUltraTextEditor
        '
        Me.Descrip_SalsaUltraTextEditor.Location = New System.Drawing.Point(732, 1440)
        Me.Descrip_SalsaUltraTextEditor.Name = "Descrip_SalsaUltraTextEditor"
        Me.Descrip_SalsaUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descrip_SalsaUltraTextEditor.TabIndex = 228
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.Location = New System.Drawing.Point(12, 1468)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(230, 22)
        Me.DescripcionLabel.TabIndex = 229
        '
        'Descripcion_Abrev_ProductoUltraTextEditor
        '
        Me.Descripcion_Abrev_ProductoUltraTextEditor.Location = New System.Drawing.Point(252, 1468)
        Me.Descripcion_Abrev_ProductoUltraTextEditor.Name = "Descripcion_Abrev_ProductoUltraTextEditor"
        Me.Descripcion_Abrev_ProductoUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Abrev_ProductoUltraTextEditor.TabIndex = 230
        '
        'Descripcion_AbreviadaUltraTextEditor
        '
        Me.Descripcion_AbreviadaUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Abreviada", True))
        Me.Descripcion_AbreviadaUltraTextEditor.Location = New System.Drawing.Point(492, 1468)
        Me.Descripcion_AbreviadaUltraTextEditor.Name = "Descripcion_AbreviadaUltraTextEditor"
        Me.Descripcion_AbreviadaUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_AbreviadaUltraTextEditor.TabIndex = 231
        '
        'Descripcion_Adicional
        '
        Me.Descripcion_Adicional.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Adicional", True))
        Me.Descripcion_Adicional.Location = New System.Drawing.Point(732, 1468)
        Me.Descripcion_Adicional.Name = "Descripcion_Adicional"
        Me.Descripcion_Adicional.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Adicional.TabIndex = 232
        '
        'Descripcion_Ampliada
        '
        Me.Descripcion_Ampliada.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Ampliada", True))
        Me.Descripcion_Ampliada.Location = New System.Drawing.Point(12, 1496)
        Me.Descripcion_Ampliada.Name = "Descripcion_Ampliada"
        Me.Descripcion_Ampliada.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Ampliada.TabIndex = 233
        '
        'Descripcion_Ampliada2UltraTextEditor
        '
        Me.Descripcion_Ampliada2UltraTextEditor.Location = New System.Drawing.Point(252, 1496)
        Me.Descripcion_Ampliada2UltraTextEditor.Name = "Descripcion_Ampliada2UltraTextEditor"
        Me.Descripcion_Ampliada2UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Ampliada2UltraTextEditor.TabIndex = 234
        '
        'Descripcion_CocinaUltraTextEditor
        '
        Me.Descripcion_CocinaUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Cocina", True))
        Me.Descripcion_CocinaUltraTextEditor.Location = New System.Drawing.Point(492, 1496)
        Me.Descripcion_CocinaUltraTextEditor.Name = "Descripcion_CocinaUltraTextEditor"
        Me.Descripcion_CocinaUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_CocinaUltraTextEditor.TabIndex = 235
        '
        'Descripcion_CombinadoLabel
        '
        Me.Descripcion_CombinadoLabel.Location = New System.Drawing.Point(732, 1496)
        Me.Descripcion_CombinadoLabel.Name = "Descripcion_CombinadoLabel"
        Me.Descripcion_CombinadoLabel.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_CombinadoLabel.TabIndex = 236
        '
        'Descripcion_CombinadoUltraTextEditor
        '
        Me.Descripcion_CombinadoUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Combinado", True))
        Me.Descripcion_CombinadoUltraTextEditor.Location = New System.Drawing.Point(12, 1524)
        Me.Descripcion_CombinadoUltraTextEditor.Name = "Descripcion_CombinadoUltraTextEditor"
        Me.Descripcion_CombinadoUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_CombinadoUltraTextEditor.TabIndex = 237
        '
        'Descripcion_DisplayUltraTextEditor
        '
        Me.Descripcion_DisplayUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Display", True))
        Me.Descripcion_DisplayUltraTextEditor.Location = New System.Drawing.Point(252, 1524)
        Me.Descripcion_DisplayUltraTextEditor.Name = "Descripcion_DisplayUltraTextEditor"
        Me.Descripcion_DisplayUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_DisplayUltraTextEditor.TabIndex = 238
        '
        'Descripcion_Etiq_BalanzaUltraTextEditor
        '
        Me.Descripcion_Etiq_BalanzaUltraTextEditor.Location = New System.Drawing.Point(492, 1524)
        Me.Descripcion_Etiq_BalanzaUltraTextEditor.Name = "Descripcion_Etiq_BalanzaUltraTextEditor"
        Me.Descripcion_Etiq_BalanzaUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Etiq_BalanzaUltraTextEditor.TabIndex = 239
        '
        'Descripcion_Graf_Lin_1Label
        '
        Me.Descripcion_Graf_Lin_1Label.Location = New System.Drawing.Point(732, 1524)
        Me.Descripcion_Graf_Lin_1Label.Name = "Descripcion_Graf_Lin_1Label"
        Me.Descripcion_Graf_Lin_1Label.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Graf_Lin_1Label.TabIndex = 240
        '
        'Descripcion_Graf_Lin_2Label
        '
        Me.Descripcion_Graf_Lin_2Label.Location = New System.Drawing.Point(12, 1552)
        Me.Descripcion_Graf_Lin_2Label.Name = "Descripcion_Graf_Lin_2Label"
        Me.Descripcion_Graf_Lin_2Label.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Graf_Lin_2Label.TabIndex = 241
        '
        'Descripcion_Graf_Lin_3Label
        '
        Me.Descripcion_Graf_Lin_3Label.Location = New System.Drawing.Point(252, 1552)
        Me.Descripcion_Graf_Lin_3Label.Name = "Descripcion_Graf_Lin_3Label"
        Me.Descripcion_Graf_Lin_3Label.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Graf_Lin_3Label.TabIndex = 242
        '
        'Descripcion_ProductoUltraTextEditor
        '
        Me.Descripcion_ProductoUltraTextEditor.Location = New System.Drawing.Point(492, 1552)
        Me.Descripcion_ProductoUltraTextEditor.Name = "Descripcion_ProductoUltraTextEditor"
        Me.Descripcion_ProductoUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_ProductoUltraTextEditor.TabIndex = 243
        '
        'Descripcion_Proporcion_1UltraTextEditor
        '
        Me.Descripcion_Proporcion_1UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_1", True))
        Me.Descripcion_Proporcion_1UltraTextEditor.Location = New System.Drawing.Point(732, 1552)
        Me.Descripcion_Proporcion_1UltraTextEditor.Name = "Descripcion_Proporcion_1UltraTextEditor"
        Me.Descripcion_Proporcion_1UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Proporcion_1UltraTextEditor.TabIndex = 244
        '
        'Descripcion_Proporcion_2Label
        '
        Me.Descripcion_Proporcion_2Label.Location = New System.Drawing.Point(12, 1580)
        Me.Descripcion_Proporcion_2Label.Name = "Descripcion_Proporcion_2Label"
        Me.Descripcion_Proporcion_2Label.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Proporcion_2Label.TabIndex = 245
        '
        'Descripcion_Proporcion_2UltraTextEditor
        '
        Me.Descripcion_Proporcion_2UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_2", True))
        Me.Descripcion_Proporcion_2UltraTextEditor.Location = New System.Drawing.Point(252, 1580)
        Me.Descripcion_Proporcion_2UltraTextEditor.Name = "Descripcion_Proporcion_2UltraTextEditor"
        Me.Descripcion_Proporcion_2UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Proporcion_2UltraTextEditor.TabIndex = 246
        '
        'Descripcion_Proporcion_3UltraTextEditor
        '
        Me.Descripcion_Proporcion_3UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_3", True))
        Me.Descripcion_Proporcion_3UltraTextEditor.Location = New System.Drawing.Point(492, 1580)
        Me.Descripcion_Proporcion_3UltraTextEditor.Name = "Descripcion_Proporcion_3UltraTextEditor"
        Me.Descripcion_Proporcion_3UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Proporcion_3UltraTextEditor.TabIndex = 247
        '
        'Descripcion_Proporcion_4UltraTextEditor
        '
        Me.Descripcion_Proporcion_4UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_4", True))
        Me.Descripcion_Proporcion_4UltraTextEditor.Location = New System.Drawing.Point(732, 1580)
        Me.Descripcion_Proporcion_4UltraTextEditor.Name = "Descripcion_Proporcion_4UltraTextEditor"
        Me.Descripcion_Proporcion_4UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Proporcion_4UltraTextEditor.TabIndex = 248
        '
        'Descripcion_Proporcion_5UltraTextEditor
        '
        Me.Descripcion_Proporcion_5UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_5", True))
        Me.Descripcion_Proporcion_5UltraTextEditor.Location = New System.Drawing.Point(12, 1608)
        Me.Descripcion_Proporcion_5UltraTextEditor.Name = "Descripcion_Proporcion_5UltraTextEditor"
        Me.Descripcion_Proporcion_5UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Proporcion_5UltraTextEditor.TabIndex = 249
        '
        'Descripcion_Proporcion_6UltraTextEditor
        '
        Me.Descripcion_Proporcion_6UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_6", True))
        Me.Descripcion_Proporcion_6UltraTextEditor.Location = New System.Drawing.Point(252, 1608)
        Me.Descripcion_Proporcion_6UltraTextEditor.Name = "Descripcion_Proporcion_6UltraTextEditor"
        Me.Descripcion_Proporcion_6UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Proporcion_6UltraTextEditor.TabIndex = 250
        '
        'Descripcion_Proporcion_7UltraTextEditor
        '
        Me.Descripcion_Proporcion_7UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_7", True))
        Me.Descripcion_Proporcion_7UltraTextEditor.Location = New System.Drawing.Point(492, 1608)
        Me.Descripcion_Proporcion_7UltraTextEditor.Name = "Descripcion_Proporcion_7UltraTextEditor"
        Me.Descripcion_Proporcion_7UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Proporcion_7UltraTextEditor.TabIndex = 251
        '
        'Descripcion_Proporcion_8UltraTextEditor
        '
        Me.Descripcion_Proporcion_8UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_8", True))
        Me.Descripcion_Proporcion_8UltraTextEditor.Location = New System.Drawing.Point(732, 1608)
        Me.Descripcion_Proporcion_8UltraTextEditor.Name = "Descripcion_Proporcion_8UltraTextEditor"
        Me.Descripcion_Proporcion_8UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Proporcion_8UltraTextEditor.TabIndex = 252
        '
        'Descripcion_Proporcion_9UltraTextEditor
        '
        Me.Descripcion_Proporcion_9UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_9", True))
        Me.Descripcion_Proporcion_9UltraTextEditor.Location = New System.Drawing.Point(12, 1636)
        Me.Descripcion_Proporcion_9UltraTextEditor.Name = "Descripcion_Proporcion_9UltraTextEditor"
        Me.Descripcion_Proporcion_9UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_Proporcion_9UltraTextEditor.TabIndex = 253
        '
        'Descripcion_TeclaUltraTextEditor
        '
        Me.Descripcion_TeclaUltraTextEditor.Location = New System.Drawing.Point(252, 1636)
        Me.Descripcion_TeclaUltraTextEditor.Name = "Descripcion_TeclaUltraTextEditor"
        Me.Descripcion_TeclaUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_TeclaUltraTextEditor.TabIndex = 254
        '
        'Descripcion_TicketUltraTextEditor
        '
        Me.Descripcion_TicketUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Ticket", True))
        Me.Descripcion_TicketUltraTextEditor.Location = New System.Drawing.Point(492, 1636)
        Me.Descripcion_TicketUltraTextEditor.Name = "Descripcion_TicketUltraTextEditor"
        Me.Descripcion_TicketUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Descripcion_TicketUltraTextEditor.TabIndex = 255
        '
        'DescripcionAuxLabel
        '
        Me.DescripcionAuxLabel.Location = New System.Drawing.Point(732, 1636)
        Me.DescripcionAuxLabel.Name = "DescripcionAuxLabel"
        Me.DescripcionAuxLabel.Size = New System.Drawing.Size(230, 22)
        Me.DescripcionAuxLabel.TabIndex = 256
        '
        'DescripcionCortaLabel
        '
        Me.DescripcionCortaLabel.Location = New System.Drawing.Point(12, 1664)
        Me.DescripcionCortaLabel.Name = "DescripcionCortaLabel"
        Me.DescripcionCortaLabel.Size = New System.Drawing.Size(230, 22)
        Me.DescripcionCortaLabel.TabIndex = 257
        '
        'DescripcionExtraLabel
        '
        Me.DescripcionExtraLabel.Location = New System.Drawing.Point(252, 1664)
        Me.DescripcionExtraLabel.Name = "DescripcionExtraLabel"
        Me.DescripcionExtraLabel.Size = New System.Drawing.Size(230, 22)
        Me.DescripcionExtraLabel.TabIndex = 258
        '
        'DescripcionLargaLabel
        '
        Me.DescripcionLargaLabel.Location = New System.Drawing.Point(492, 1664)
        Me.DescripcionLargaLabel.Name = "DescripcionLargaLabel"
        Me.DescripcionLargaLabel.Size = New System.Drawing.Size(230, 22)
        Me.DescripcionLargaLabel.TabIndex = 259
        '
        'DescripcionTicketLabel
        '
        Me.DescripcionTicketLabel.Location = New System.Drawing.Point(732, 1664)
        Me.DescripcionTicketLabel.Name = "DescripcionTicketLabel"
        Me.DescripcionTicketLabel.Size = New System.Drawing.Size(230, 22)
        Me.DescripcionTicketLabel.TabIndex = 260
        '
        'DescuentoLabel
        '
        Me.DescuentoLabel.Location = New System.Drawing.Point(12, 1692)
        Me.DescuentoLabel.Name = "DescuentoLabel"
        Me.DescuentoLabel.Size = New System.Drawing.Size(230, 22)
        Me.DescuentoLabel.TabIndex = 261
        '
        'DescuentoUltraMaskedEdit
        '
        Me.DescuentoUltraMaskedEdit.Location = New System.Drawing.Point(252, 1692)
        Me.DescuentoUltraMaskedEdit.Name = "DescuentoUltraMaskedEdit"
        Me.DescuentoUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.DescuentoUltraMaskedEdit.TabIndex = 262
        '
        'DtoLabel
        '
        Me.DtoLabel.Location = New System.Drawing.Point(492, 1692)
        Me.DtoLabel.Name = "DtoLabel"
        Me.DtoLabel.Size = New System.Drawing.Size(230, 22)
        Me.DtoLabel.TabIndex = 263
        '
        'Dto1
        '
        Me.Dto1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Dto1", True))
        Me.Dto1.Location = New System.Drawing.Point(732, 1692)
        Me.Dto1.Name = "Dto1"
        Me.Dto1.Size = New System.Drawing.Size(230, 22)
        Me.Dto1.TabIndex = 264
        '
        'Dto1Label
        '
        Me.Dto1Label.Location = New System.Drawing.Point(12, 1720)
        Me.Dto1Label.Name = "Dto1Label"
        Me.Dto1Label.Size = New System.Drawing.Size(230, 22)
        Me.Dto1Label.TabIndex = 265
        '
        'Dto2
        '
        Me.Dto2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Dto2", True))
        Me.Dto2.Location = New System.Drawing.Point(252, 1720)
        Me.Dto2.Name = "Dto2"
        Me.Dto2.Size = New System.Drawing.Size(230, 22)
        Me.Dto2.TabIndex = 266
        '
        'Dto3
        '
        Me.Dto3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Dto3", True))
        Me.Dto3.Location = New System.Drawing.Point(492, 1720)
        Me.Dto3.Name = "Dto3"
        Me.Dto3.Size = New System.Drawing.Size(230, 22)
        Me.Dto3.TabIndex = 267
        '
        'Dto3Label
        '
        Me.Dto3Label.Location = New System.Drawing.Point(732, 1720)
        Me.Dto3Label.Name = "Dto3Label"
        Me.Dto3Label.Size = New System.Drawing.Size(230, 22)
        Me.Dto3Label.TabIndex = 268
        '
        'Dto4
        '
        Me.Dto4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Dto4", True))
        Me.Dto4.Location = New System.Drawing.Point(12, 1748)
        Me.Dto4.Name = "Dto4"
        Me.Dto4.Size = New System.Drawing.Size(230, 22)
        Me.Dto4.TabIndex = 269
        '
        'Dto4Label
        '
        Me.Dto4Label.Location = New System.Drawing.Point(252, 1748)
        Me.Dto4Label.Name = "Dto4Label"
        Me.Dto4Label.Size = New System.Drawing.Size(230, 22)
        Me.Dto4Label.TabIndex = 270
        '
        'Dto5
        '
        Me.Dto5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Dto5", True))
        Me.Dto5.Location = New System.Drawing.Point(492, 1748)
        Me.Dto5.Name = "Dto5"
        Me.Dto5.Size = New System.Drawing.Size(230, 22)
        Me.Dto5.TabIndex = 271
        '
        'Dto5Label
        '
        Me.Dto5Label.Location = New System.Drawing.Point(732, 1748)
        Me.Dto5Label.Name = "Dto5Label"
        Me.Dto5Label.Size = New System.Drawing.Size(230, 22)
        Me.Dto5Label.TabIndex = 272
        '
        'Dto_Rebajas_1
        '
        Me.Dto_Rebajas_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Dto_Rebajas_1", True))
        Me.Dto_Rebajas_1.Location = New System.Drawing.Point(12, 1776)
        Me.Dto_Rebajas_1.Name = "Dto_Rebajas_1"
        Me.Dto_Rebajas_1.Size = New System.Drawing.Size(230, 22)
        Me.Dto_Rebajas_1.TabIndex = 273
        '
        'Dto_Rebajas_1Label
        '
        Me.Dto_Rebajas_1Label.Location = New System.Drawing.Point(252, 1776)
        Me.Dto_Rebajas_1Label.Name = "Dto_Rebajas_1Label"
        Me.Dto_Rebajas_1Label.Size = New System.Drawing.Size(230, 22)
        Me.Dto_Rebajas_1Label.TabIndex = 274
        '
        'Dto_Rebajas_2
        '
        Me.Dto_Rebajas_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Dto_Rebajas_2", True))
        Me.Dto_Rebajas_2.Location = New System.Drawing.Point(492, 1776)
        Me.Dto_Rebajas_2.Name = "Dto_Rebajas_2"
        Me.Dto_Rebajas_2.Size = New System.Drawing.Size(230, 22)
        Me.Dto_Rebajas_2.TabIndex = 275
        '
        'Dto_Rebajas_2Label
        '
        Me.Dto_Rebajas_2Label.Location = New System.Drawing.Point(732, 1776)
        Me.Dto_Rebajas_2Label.Name = "Dto_Rebajas_2Label"
        Me.Dto_Rebajas_2Label.Size = New System.Drawing.Size(230, 22)
        Me.Dto_Rebajas_2Label.TabIndex = 276
        '
        'Dto_Rebajas_3
        '
        Me.Dto_Rebajas_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Dto_Rebajas_3", True))
        Me.Dto_Rebajas_3.Location = New System.Drawing.Point(12, 1804)
        Me.Dto_Rebajas_3.Name = "Dto_Rebajas_3"
        Me.Dto_Rebajas_3.Size = New System.Drawing.Size(230, 22)
        Me.Dto_Rebajas_3.TabIndex = 277
        '
        'Dto_Rebajas_3Label
        '
        Me.Dto_Rebajas_3Label.Location = New System.Drawing.Point(252, 1804)
        Me.Dto_Rebajas_3Label.Name = "Dto_Rebajas_3Label"
        Me.Dto_Rebajas_3Label.Size = New System.Drawing.Size(230, 22)
        Me.Dto_Rebajas_3Label.TabIndex = 278
        '
        'Emitir_Etiqueta
        '
        Me.Emitir_Etiqueta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Emitir_Etiqueta", True))
        Me.Emitir_Etiqueta.Location = New System.Drawing.Point(492, 1804)
        Me.Emitir_Etiqueta.Name = "Emitir_Etiqueta"
        Me.Emitir_Etiqueta.Size = New System.Drawing.Size(230, 22)
        Me.Emitir_Etiqueta.TabIndex = 279
        '
        'Es_Activar_CombinadoUltraCheckEditor
        '
        Me.Es_Activar_CombinadoUltraCheckEditor.Location = New System.Drawing.Point(732, 1804)
        Me.Es_Activar_CombinadoUltraCheckEditor.Name = "Es_Activar_CombinadoUltraCheckEditor"
        Me.Es_Activar_CombinadoUltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_Activar_CombinadoUltraCheckEditor.TabIndex = 280
        '
        'Es_Activar_Proporcion_2UltraCheckEditor
        '
        Me.Es_Activar_Proporcion_2UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_2", True))
        Me.Es_Activar_Proporcion_2UltraCheckEditor.Location = New System.Drawing.Point(12, 1832)
        Me.Es_Activar_Proporcion_2UltraCheckEditor.Name = "Es_Activar_Proporcion_2UltraCheckEditor"
        Me.Es_Activar_Proporcion_2UltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_Activar_Proporcion_2UltraCheckEditor.TabIndex = 281
        '
        'Es_Activar_Proporcion_3UltraCheckEditor
        '
        Me.Es_Activar_Proporcion_3UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_3", True))
        Me.Es_Activar_Proporcion_3UltraCheckEditor.Location = New System.Drawing.Point(252, 1832)
        Me.Es_Activar_Proporcion_3UltraCheckEditor.Name = "Es_Activar_Proporcion_3UltraCheckEditor"
        Me.Es_Activar_Proporcion_3UltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_Activar_Proporcion_3UltraCheckEditor.TabIndex = 282
        '
        'Es_Activar_Proporcion_4UltraCheckEditor
        '
        Me.Es_Activar_Proporcion_4UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_4", True))
        Me.Es_Activar_Proporcion_4UltraCheckEditor.Location = New System.Drawing.Point(492, 1832)
        Me.Es_Activar_Proporcion_4UltraCheckEditor.Name = "Es_Activar_Proporcion_4UltraCheckEditor"
        Me.Es_Activar_Proporcion_4UltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_Activar_Proporcion_4UltraCheckEditor.TabIndex = 283
        '
        'Es_Activar_Proporcion_5UltraCheckEditor
        '
        Me.Es_Activar_Proporcion_5UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_5", True))
        Me.Es_Activar_Proporcion_5UltraCheckEditor.Location = New System.Drawing.Point(732, 1832)
        Me.Es_Activar_Proporcion_5UltraCheckEditor.Name = "Es_Activar_Proporcion_5UltraCheckEditor"
        Me.Es_Activar_Proporcion_5UltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_Activar_Proporcion_5UltraCheckEditor.TabIndex = 284
        '
        'Es_Activar_Proporcion_6UltraCheckEditor
        '
        Me.Es_Activar_Proporcion_6UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_6", True))
        Me.Es_Activar_Proporcion_6UltraCheckEditor.Location = New System.Drawing.Point(12, 1860)
        Me.Es_Activar_Proporcion_6UltraCheckEditor.Name = "Es_Activar_Proporcion_6UltraCheckEditor"
        Me.Es_Activar_Proporcion_6UltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_Activar_Proporcion_6UltraCheckEditor.TabIndex = 285
        '
        'Es_Activar_Proporcion_7UltraCheckEditor
        '
        Me.Es_Activar_Proporcion_7UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_7", True))
        Me.Es_Activar_Proporcion_7UltraCheckEditor.Location = New System.Drawing.Point(252, 1860)
        Me.Es_Activar_Proporcion_7UltraCheckEditor.Name = "Es_Activar_Proporcion_7UltraCheckEditor"
        Me.Es_Activar_Proporcion_7UltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_Activar_Proporcion_7UltraCheckEditor.TabIndex = 286
        '
        'Es_Activar_Proporcion_8UltraCheckEditor
        '
        Me.Es_Activar_Proporcion_8UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_8", True))
        Me.Es_Activar_Proporcion_8UltraCheckEditor.Location = New System.Drawing.Point(492, 1860)
        Me.Es_Activar_Proporcion_8UltraCheckEditor.Name = "Es_Activar_Proporcion_8UltraCheckEditor"
        Me.Es_Activar_Proporcion_8UltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_Activar_Proporcion_8UltraCheckEditor.TabIndex = 287
        '
        'Es_Activar_Proporcion_9UltraCheckEditor
        '
        Me.Es_Activar_Proporcion_9UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_9", True))
        Me.Es_Activar_Proporcion_9UltraCheckEditor.Location = New System.Drawing.Point(732, 1860)
        Me.Es_Activar_Proporcion_9UltraCheckEditor.Name = "Es_Activar_Proporcion_9UltraCheckEditor"
        Me.Es_Activar_Proporcion_9UltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_Activar_Proporcion_9UltraCheckEditor.TabIndex = 288
        '
        'Es_Articulo_Vendible_Gestion
        '
        Me.Es_Articulo_Vendible_Gestion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Articulo_Vendible_Gestion", True))
        Me.Es_Articulo_Vendible_Gestion.Location = New System.Drawing.Point(12, 1888)
        Me.Es_Articulo_Vendible_Gestion.Name = "Es_Articulo_Vendible_Gestion"
        Me.Es_Articulo_Vendible_Gestion.Size = New System.Drawing.Size(230, 22)
        Me.Es_Articulo_Vendible_Gestion.TabIndex = 289
        '
        'Es_Articulo_Vendible_TPV
        '
        Me.Es_Articulo_Vendible_TPV.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Articulo_Vendible_TPV", True))
        Me.Es_Articulo_Vendible_TPV.Location = New System.Drawing.Point(252, 1888)
        Me.Es_Articulo_Vendible_TPV.Name = "Es_Articulo_Vendible_TPV"
        Me.Es_Articulo_Vendible_TPV.Size = New System.Drawing.Size(230, 22)
        Me.Es_Articulo_Vendible_TPV.TabIndex = 290
        '
        'Es_CombinadoUltraCheckEditor
        '
        Me.Es_CombinadoUltraCheckEditor.Location = New System.Drawing.Point(492, 1888)
        Me.Es_CombinadoUltraCheckEditor.Name = "Es_CombinadoUltraCheckEditor"
        Me.Es_CombinadoUltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_CombinadoUltraCheckEditor.TabIndex = 291
        '
        'Es_Comisionable
        '
        Me.Es_Comisionable.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Comisionable", True))
        Me.Es_Comisionable.Location = New System.Drawing.Point(732, 1888)
        Me.Es_Comisionable.Name = "Es_Comisionable"
        Me.Es_Comisionable.Size = New System.Drawing.Size(230, 22)
        Me.Es_Comisionable.TabIndex = 292
        '
        'Es_Comisionable2Check
        '
        Me.Es_Comisionable2Check.Location = New System.Drawing.Point(12, 1916)
        Me.Es_Comisionable2Check.Name = "Es_Comisionable2Check"
        Me.Es_Comisionable2Check.Size = New System.Drawing.Size(230, 22)
        Me.Es_Comisionable2Check.TabIndex = 293
        '
        'Es_Confirmacion_Precio
        '
        Me.Es_Confirmacion_Precio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Confirmacion_Precio", True))
        Me.Es_Confirmacion_Precio.Location = New System.Drawing.Point(252, 1916)
        Me.Es_Confirmacion_Precio.Name = "Es_Confirmacion_Precio"
        Me.Es_Confirmacion_Precio.Size = New System.Drawing.Size(230, 22)
        Me.Es_Confirmacion_Precio.TabIndex = 294
        '
        'Es_Confirmacion_Precio2Check
        '
        Me.Es_Confirmacion_Precio2Check.Location = New System.Drawing.Point(492, 1916)
        Me.Es_Confirmacion_Precio2Check.Name = "Es_Confirmacion_Precio2Check"
        Me.Es_Confirmacion_Precio2Check.Size = New System.Drawing.Size(230, 22)
        Me.Es_Confirmacion_Precio2Check.TabIndex = 295
        '
        'Es_Descripcion_Libre
        '
        Me.Es_Descripcion_Libre.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Descripcion_Libre", True))
        Me.Es_Descripcion_Libre.Location = New System.Drawing.Point(732, 1916)
        Me.Es_Descripcion_Libre.Name = "Es_Descripcion_Libre"
        Me.Es_Descripcion_Libre.Size = New System.Drawing.Size(230, 22)
        Me.Es_Descripcion_Libre.TabIndex = 296
        '
        'Es_Descripcion_Libre2Check
        '
        Me.Es_Descripcion_Libre2Check.Location = New System.Drawing.Point(12, 1944)
        Me.Es_Descripcion_Libre2Check.Name = "Es_Descripcion_Libre2Check"
        Me.Es_Descripcion_Libre2Check.Size = New System.Drawing.Size(230, 22)
        Me.Es_Descripcion_Libre2Check.TabIndex = 297
        '
        'Es_EscandalladoUltraCheckEditor
        '
        Me.Es_EscandalladoUltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Escandallado", True))
        Me.Es_EscandalladoUltraCheckEditor.Location = New System.Drawing.Point(252, 1944)
        Me.Es_EscandalladoUltraCheckEditor.Name = "Es_EscandalladoUltraCheckEditor"
        Me.Es_EscandalladoUltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_EscandalladoUltraCheckEditor.TabIndex = 298
        '
        'Es_Guardarropa
        '
        Me.Es_Guardarropa.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Guardarropa", True))
        Me.Es_Guardarropa.Location = New System.Drawing.Point(492, 1944)
        Me.Es_Guardarropa.Name = "Es_Guardarropa"
        Me.Es_Guardarropa.Size = New System.Drawing.Size(230, 22)
        Me.Es_Guardarropa.TabIndex = 299
        '
        'Es_MenuUltraCheckEditor
        '
        Me.Es_MenuUltraCheckEditor.Location = New System.Drawing.Point(732, 1944)
        Me.Es_MenuUltraCheckEditor.Name = "Es_MenuUltraCheckEditor"
        Me.Es_MenuUltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_MenuUltraCheckEditor.TabIndex = 300
        '
        'Es_No_Avisar2Check
        '
        Me.Es_No_Avisar2Check.Location = New System.Drawing.Point(12, 1972)
        Me.Es_No_Avisar2Check.Name = "Es_No_Avisar2Check"
        Me.Es_No_Avisar2Check.Size = New System.Drawing.Size(230, 22)
        Me.Es_No_Avisar2Check.TabIndex = 301
        '
        'Es_No_Avisar_Si_Precio_O_Uds_Cero
        '
        Me.Es_No_Avisar_Si_Precio_O_Uds_Cero.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_No_Avisar_Si_Precio_O_Uds_Cero", True))
        Me.Es_No_Avisar_Si_Precio_O_Uds_Cero.Location = New System.Drawing.Point(252, 1972)
        Me.Es_No_Avisar_Si_Precio_O_Uds_Cero.Name = "Es_No_Avisar_Si_Precio_O_Uds_Cero"
        Me.Es_No_Avisar_Si_Precio_O_Uds_Cero.Size = New System.Drawing.Size(230, 22)
        Me.Es_No_Avisar_Si_Precio_O_Uds_Cero.TabIndex = 302
        '
        'Es_No_Imprimir_Ticket2Check
        '
        Me.Es_No_Imprimir_Ticket2Check.Location = New System.Drawing.Point(492, 1972)
        Me.Es_No_Imprimir_Ticket2Check.Name = "Es_No_Imprimir_Ticket2Check"
        Me.Es_No_Imprimir_Ticket2Check.Size = New System.Drawing.Size(230, 22)
        Me.Es_No_Imprimir_Ticket2Check.TabIndex = 303
        '
        'Es_No_Imprimir_Ticket_Si_Cero
        '
        Me.Es_No_Imprimir_Ticket_Si_Cero.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_No_Imprimir_Ticket_Si_Cero", True))
        Me.Es_No_Imprimir_Ticket_Si_Cero.Location = New System.Drawing.Point(732, 1972)
        Me.Es_No_Imprimir_Ticket_Si_Cero.Name = "Es_No_Imprimir_Ticket_Si_Cero"
        Me.Es_No_Imprimir_Ticket_Si_Cero.Size = New System.Drawing.Size(230, 22)
        Me.Es_No_Imprimir_Ticket_Si_Cero.TabIndex = 304
        '
        'Es_OcultoCheck
        '
        Me.Es_OcultoCheck.Location = New System.Drawing.Point(12, 2000)
        Me.Es_OcultoCheck.Name = "Es_OcultoCheck"
        Me.Es_OcultoCheck.Size = New System.Drawing.Size(230, 22)
        Me.Es_OcultoCheck.TabIndex = 305
        '
        'Es_OfertaUltraCheckEditor
        '
        Me.Es_OfertaUltraCheckEditor.Location = New System.Drawing.Point(252, 2000)
        Me.Es_OfertaUltraCheckEditor.Name = "Es_OfertaUltraCheckEditor"
        Me.Es_OfertaUltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_OfertaUltraCheckEditor.TabIndex = 306
        '
        'Es_Peso
        '
        Me.Es_Peso.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Peso", True))
        Me.Es_Peso.Location = New System.Drawing.Point(492, 2000)
        Me.Es_Peso.Name = "Es_Peso"
        Me.Es_Peso.Size = New System.Drawing.Size(230, 22)
        Me.Es_Peso.TabIndex = 307
        '
        'Es_Peso2Check
        '
        Me.Es_Peso2Check.Location = New System.Drawing.Point(732, 2000)
        Me.Es_Peso2Check.Name = "Es_Peso2Check"
        Me.Es_Peso2Check.Size = New System.Drawing.Size(230, 22)
        Me.Es_Peso2Check.TabIndex = 308
        '
        'Es_Precio_AbiertoUltraCheckEditor
        '
        Me.Es_Precio_AbiertoUltraCheckEditor.Location = New System.Drawing.Point(12, 2028)
        Me.Es_Precio_AbiertoUltraCheckEditor.Name = "Es_Precio_AbiertoUltraCheckEditor"
        Me.Es_Precio_AbiertoUltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_Precio_AbiertoUltraCheckEditor.TabIndex = 309
        '
        'Es_ProporcionUltraCheckEditor
        '
        Me.Es_ProporcionUltraCheckEditor.Location = New System.Drawing.Point(252, 2028)
        Me.Es_ProporcionUltraCheckEditor.Name = "Es_ProporcionUltraCheckEditor"
        Me.Es_ProporcionUltraCheckEditor.Size = New System.Drawing.Size(230, 22)
        Me.Es_ProporcionUltraCheckEditor.TabIndex = 310
        '
        'Es_Vendible
        '
        Me.Es_Vendible.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Vendible", True))
        Me.Es_Vendible.Location = New System.Drawing.Point(492, 2028)
        Me.Es_Vendible.Name = "Es_Vendible"
        Me.Es_Vendible.Size = New System.Drawing.Size(230, 22)
        Me.Es_Vendible.TabIndex = 311
        '
        'Es_Vendible2Check
        '
        Me.Es_Vendible2Check.Location = New System.Drawing.Point(732, 2028)
        Me.Es_Vendible2Check.Name = "Es_Vendible2Check"
        Me.Es_Vendible2Check.Size = New System.Drawing.Size(230, 22)
        Me.Es_Vendible2Check.TabIndex = 312
        '
        'EstadoLabel
        '
        Me.EstadoLabel.Location = New System.Drawing.Point(12, 2056)
        Me.EstadoLabel.Name = "EstadoLabel"
        Me.EstadoLabel.Size = New System.Drawing.Size(230, 22)
        Me.EstadoLabel.TabIndex = 313
        '
        'FamiliaBuscar
        '
        Me.FamiliaBuscar.Location = New System.Drawing.Point(252, 2056)
        Me.FamiliaBuscar.Name = "FamiliaBuscar"
        Me.FamiliaBuscar.Size = New System.Drawing.Size(230, 22)
        Me.FamiliaBuscar.TabIndex = 314
        '
        'FamiliaLookup
        '
        Me.FamiliaLookup.Location = New System.Drawing.Point(492, 2056)
        Me.FamiliaLookup.Name = "FamiliaLookup"
        Me.FamiliaLookup.Size = New System.Drawing.Size(230, 22)
        Me.FamiliaLookup.TabIndex = 315
        '
        'FamiliaMto
        '
        Me.FamiliaMto.Location = New System.Drawing.Point(732, 2056)
        Me.FamiliaMto.Name = "FamiliaMto"
        Me.FamiliaMto.Size = New System.Drawing.Size(230, 22)
        Me.FamiliaMto.TabIndex = 316
        '
        'FastFoodBuscar
        '
        Me.FastFoodBuscar.Location = New System.Drawing.Point(12, 2084)
        Me.FastFoodBuscar.Name = "FastFoodBuscar"
        Me.FastFoodBuscar.Size = New System.Drawing.Size(230, 22)
        Me.FastFoodBuscar.TabIndex = 317
        '
        'FastFoodMto
        '
        Me.FastFoodMto.Location = New System.Drawing.Point(252, 2084)
        Me.FastFoodMto.Name = "FastFoodMto"
        Me.FastFoodMto.Size = New System.Drawing.Size(230, 22)
        Me.FastFoodMto.TabIndex = 318
        '
        'Fecha_Final_Oferta
        '
        Me.Fecha_Final_Oferta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Fecha_Final_Oferta", True))
        Me.Fecha_Final_Oferta.Location = New System.Drawing.Point(492, 2084)
        Me.Fecha_Final_Oferta.Name = "Fecha_Final_Oferta"
        Me.Fecha_Final_Oferta.Size = New System.Drawing.Size(230, 22)
        Me.Fecha_Final_Oferta.TabIndex = 319
        '
        'Fecha_Final_OfertaLabel
        '
        Me.Fecha_Final_OfertaLabel.Location = New System.Drawing.Point(732, 2084)
        Me.Fecha_Final_OfertaLabel.Name = "Fecha_Final_OfertaLabel"
        Me.Fecha_Final_OfertaLabel.Size = New System.Drawing.Size(230, 22)
        Me.Fecha_Final_OfertaLabel.TabIndex = 320
        '
        'Fecha_Inicial_Oferta
        '
        Me.Fecha_Inicial_Oferta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Fecha_Inicial_Oferta", True))
        Me.Fecha_Inicial_Oferta.Location = New System.Drawing.Point(12, 2112)
        Me.Fecha_Inicial_Oferta.Name = "Fecha_Inicial_Oferta"
        Me.Fecha_Inicial_Oferta.Size = New System.Drawing.Size(230, 22)
        Me.Fecha_Inicial_Oferta.TabIndex = 321
        '
        'Fecha_Inicial_OfertaLabel
        '
        Me.Fecha_Inicial_OfertaLabel.Location = New System.Drawing.Point(252, 2112)
        Me.Fecha_Inicial_OfertaLabel.Name = "Fecha_Inicial_OfertaLabel"
        Me.Fecha_Inicial_OfertaLabel.Size = New System.Drawing.Size(230, 22)
        Me.Fecha_Inicial_OfertaLabel.TabIndex = 322
        '
        'ForzarComentarioLibre_SyleNex
        '
        Me.ForzarComentarioLibre_SyleNex.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "ForzarComentarioLibre_SyleNex", True))
        Me.ForzarComentarioLibre_SyleNex.Location = New System.Drawing.Point(492, 2112)
        Me.ForzarComentarioLibre_SyleNex.Name = "ForzarComentarioLibre_SyleNex"
        Me.ForzarComentarioLibre_SyleNex.Size = New System.Drawing.Size(230, 22)
        Me.ForzarComentarioLibre_SyleNex.TabIndex = 323
        '
        'GridControlAlergenos
        '
        Me.GridControlAlergenos.Location = New System.Drawing.Point(12, 12)
        Me.GridControlAlergenos.Name = "GridControlAlergenos"
        Me.GridControlAlergenos.Size = New System.Drawing.Size(900, 160)
        Me.GridControlAlergenos.TabIndex = 324
        '
        'GridControlPerfilSuplementos
        '
        Me.GridControlPerfilSuplementos.Location = New System.Drawing.Point(12, 12)
        Me.GridControlPerfilSuplementos.Name = "GridControlPerfilSuplementos"
        Me.GridControlPerfilSuplementos.Size = New System.Drawing.Size(900, 160)
        Me.GridControlPerfilSuplementos.TabIndex = 325
        '
        'GroupBox19
        '
        Me.GroupBox19.Location = New System.Drawing.Point(732, 2112)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(230, 22)
        Me.GroupBox19.TabIndex = 326
        '
        'GroupBox20
        '
        Me.GroupBox20.Location = New System.Drawing.Point(12, 2140)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(230, 22)
        Me.GroupBox20.TabIndex = 327
        '
        'GroupBox26
        '
        Me.GroupBox26.Location = New System.Drawing.Point(252, 2140)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(230, 22)
        Me.GroupBox26.TabIndex = 328
        '
        'GroupBox28
        '
        Me.GroupBox28.Location = New System.Drawing.Point(492, 2140)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(230, 22)
        Me.GroupBox28.TabIndex = 329
        '
        'GroupBoxOferta5
        '
        Me.GroupBoxOferta5.Location = New System.Drawing.Point(732, 2140)
        Me.GroupBoxOferta5.Name = "GroupBoxOferta5"
        Me.GroupBoxOferta5.Size = New System.Drawing.Size(230, 22)
        Me.GroupBoxOferta5.TabIndex = 330
        '
        'GroupBoxOfertasHOS
        '
        Me.GroupBoxOfertasHOS.Location = New System.Drawing.Point(12, 2168)
        Me.GroupBoxOfertasHOS.Name = "GroupBoxOfertasHOS"
        Me.GroupBoxOfertasHOS.Size = New System.Drawing.Size(230, 22)
        Me.GroupBoxOfertasHOS.TabIndex = 331
        '
        'Grupo1Label
        '
        Me.Grupo1Label.Location = New System.Drawing.Point(252, 2168)
        Me.Grupo1Label.Name = "Grupo1Label"
        Me.Grupo1Label.Size = New System.Drawing.Size(230, 22)
        Me.Grupo1Label.TabIndex = 332
        '
        'Grupo2Label
        '
        Me.Grupo2Label.Location = New System.Drawing.Point(492, 2168)
        Me.Grupo2Label.Name = "Grupo2Label"
        Me.Grupo2Label.Size = New System.Drawing.Size(230, 22)
        Me.Grupo2Label.TabIndex = 333
        '
        'GrupoOpcionesLabel
        '
        Me.GrupoOpcionesLabel.Location = New System.Drawing.Point(732, 2168)
        Me.GrupoOpcionesLabel.Name = "GrupoOpcionesLabel"
        Me.GrupoOpcionesLabel.Size = New System.Drawing.Size(230, 22)
        Me.GrupoOpcionesLabel.TabIndex = 334
        '
        'IGGridAlternativos
        '
        Me.IGGridAlternativos.Location = New System.Drawing.Point(12, 12)
        Me.IGGridAlternativos.Name = "IGGridAlternativos"
        Me.IGGridAlternativos.Size = New System.Drawing.Size(900, 160)
        Me.IGGridAlternativos.TabIndex = 335
        '
        'IGGridCodigosAlternativos
        '
        Me.IGGridCodigosAlternativos.Location = New System.Drawing.Point(12, 12)
        Me.IGGridCodigosAlternativos.Name = "IGGridCodigosAlternativos"
        Me.IGGridCodigosAlternativos.Size = New System.Drawing.Size(900, 160)
        Me.IGGridCodigosAlternativos.TabIndex = 336
        '
        'IGGridStockAlmacenes
        '
        Me.IGGridStockAlmacenes.Location = New System.Drawing.Point(12, 12)
        Me.IGGridStockAlmacenes.Name = "IGGridStockAlmacenes"
        Me.IGGridStockAlmacenes.Size = New System.Drawing.Size(900, 160)
        Me.IGGridStockAlmacenes.TabIndex = 337
        '
        'IGLineasTarifasPromociones
        '
        Me.IGLineasTarifasPromociones.Location = New System.Drawing.Point(12, 12)
        Me.IGLineasTarifasPromociones.Name = "IGLineasTarifasPromociones"
        Me.IGLineasTarifasPromociones.Size = New System.Drawing.Size(900, 160)
        Me.IGLineasTarifasPromociones.TabIndex = 338
        '
        'IGPedidosPendientes
        '
        Me.IGPedidosPendientes.Location = New System.Drawing.Point(12, 12)
        Me.IGPedidosPendientes.Name = "IGPedidosPendientes"
        Me.IGPedidosPendientes.Size = New System.Drawing.Size(900, 160)
        Me.IGPedidosPendientes.TabIndex = 339
        '
        'IGTarifaCompras
        '
        Me.IGTarifaCompras.Location = New System.Drawing.Point(12, 12)
        Me.IGTarifaCompras.Name = "IGTarifaCompras"
        Me.IGTarifaCompras.Size = New System.Drawing.Size(900, 160)
        Me.IGTarifaCompras.TabIndex = 340
        '
        'IGtarifaComprasOfertas
        '
        Me.IGtarifaComprasOfertas.Location = New System.Drawing.Point(12, 12)
        Me.IGtarifaComprasOfertas.Name = "IGtarifaComprasOfertas"
        Me.IGtarifaComprasOfertas.Size = New System.Drawing.Size(900, 160)
        Me.IGtarifaComprasOfertas.TabIndex = 341
        '
        'Imagen1Label
        '
        Me.Imagen1Label.Location = New System.Drawing.Point(12, 2196)
        Me.Imagen1Label.Name = "Imagen1Label"
        Me.Imagen1Label.Size = New System.Drawing.Size(230, 22)
        Me.Imagen1Label.TabIndex = 342
        '
        'Imagen2Label
        '
        Me.Imagen2Label.Location = New System.Drawing.Point(252, 2196)
        Me.Imagen2Label.Name = "Imagen2Label"
        Me.Imagen2Label.Size = New System.Drawing.Size(230, 22)
        Me.Imagen2Label.TabIndex = 343
        '
        'ImporteLabel
        '
        Me.ImporteLabel.Location = New System.Drawing.Point(492, 2196)
        Me.ImporteLabel.Name = "ImporteLabel"
        Me.ImporteLabel.Size = New System.Drawing.Size(230, 22)
        Me.ImporteLabel.TabIndex = 344
        '
        'Importe_CompraLabel
        '
        Me.Importe_CompraLabel.Location = New System.Drawing.Point(732, 2196)
        Me.Importe_CompraLabel.Name = "Importe_CompraLabel"
        Me.Importe_CompraLabel.Size = New System.Drawing.Size(230, 22)
        Me.Importe_CompraLabel.TabIndex = 345
        '
        'Importe_InicialLabel
        '
        Me.Importe_InicialLabel.Location = New System.Drawing.Point(12, 2224)
        Me.Importe_InicialLabel.Name = "Importe_InicialLabel"
        Me.Importe_InicialLabel.Size = New System.Drawing.Size(230, 22)
        Me.Importe_InicialLabel.TabIndex = 346
        '
        'Importe_InicialTellaNoLabelFormat
        '
        Me.Importe_InicialTellaNoLabelFormat.Location = New System.Drawing.Point(252, 2224)
        Me.Importe_InicialTellaNoLabelFormat.Name = "Importe_InicialTellaNoLabelFormat"
        Me.Importe_InicialTellaNoLabelFormat.Size = New System.Drawing.Size(230, 22)
        Me.Importe_InicialTellaNoLabelFormat.TabIndex = 347
        '
        'Importe_Regalar_Y_PuntosUltraMaskedEdit
        '
        Me.Importe_Regalar_Y_PuntosUltraMaskedEdit.Location = New System.Drawing.Point(492, 2224)
        Me.Importe_Regalar_Y_PuntosUltraMaskedEdit.Name = "Importe_Regalar_Y_PuntosUltraMaskedEdit"
        Me.Importe_Regalar_Y_PuntosUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Importe_Regalar_Y_PuntosUltraMaskedEdit.TabIndex = 348
        '
        'Impresora_CocinaUltraOptionSet
        '
        Me.Impresora_CocinaUltraOptionSet.Location = New System.Drawing.Point(732, 2224)
        Me.Impresora_CocinaUltraOptionSet.Name = "Impresora_CocinaUltraOptionSet"
        Me.Impresora_CocinaUltraOptionSet.Size = New System.Drawing.Size(230, 22)
        Me.Impresora_CocinaUltraOptionSet.TabIndex = 349
        '
        'ImpuestoLabel
        '
        Me.ImpuestoLabel.Location = New System.Drawing.Point(12, 2252)
        Me.ImpuestoLabel.Name = "ImpuestoLabel"
        Me.ImpuestoLabel.Size = New System.Drawing.Size(230, 22)
        Me.ImpuestoLabel.TabIndex = 350
        '
        'ImpuestoIncluido1Check
        '
        Me.ImpuestoIncluido1Check.Location = New System.Drawing.Point(252, 2252)
        Me.ImpuestoIncluido1Check.Name = "ImpuestoIncluido1Check"
        Me.ImpuestoIncluido1Check.Size = New System.Drawing.Size(230, 22)
        Me.ImpuestoIncluido1Check.TabIndex = 351
        '
        'ImpuestoIncluido2Check
        '
        Me.ImpuestoIncluido2Check.Location = New System.Drawing.Point(492, 2252)
        Me.ImpuestoIncluido2Check.Name = "ImpuestoIncluido2Check"
        Me.ImpuestoIncluido2Check.Size = New System.Drawing.Size(230, 22)
        Me.ImpuestoIncluido2Check.TabIndex = 352
        '
        'ImpuestoIncluido3Check
        '
        Me.ImpuestoIncluido3Check.Location = New System.Drawing.Point(732, 2252)
        Me.ImpuestoIncluido3Check.Name = "ImpuestoIncluido3Check"
        Me.ImpuestoIncluido3Check.Size = New System.Drawing.Size(230, 22)
        Me.ImpuestoIncluido3Check.TabIndex = 353
        '
        'ImpuestoIncluido4Check
        '
        Me.ImpuestoIncluido4Check.Location = New System.Drawing.Point(12, 2280)
        Me.ImpuestoIncluido4Check.Name = "ImpuestoIncluido4Check"
        Me.ImpuestoIncluido4Check.Size = New System.Drawing.Size(230, 22)
        Me.ImpuestoIncluido4Check.TabIndex = 354
        '
        'ImpuestoIncluido5Check
        '
        Me.ImpuestoIncluido5Check.Location = New System.Drawing.Point(252, 2280)
        Me.ImpuestoIncluido5Check.Name = "ImpuestoIncluido5Check"
        Me.ImpuestoIncluido5Check.Size = New System.Drawing.Size(230, 22)
        Me.ImpuestoIncluido5Check.TabIndex = 355
        '
        'IncidenciaUltraMaskedEdit
        '
        Me.IncidenciaUltraMaskedEdit.Location = New System.Drawing.Point(492, 2280)
        Me.IncidenciaUltraMaskedEdit.Name = "IncidenciaUltraMaskedEdit"
        Me.IncidenciaUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.IncidenciaUltraMaskedEdit.TabIndex = 356
        '
        'IncluirCheck
        '
        Me.IncluirCheck.Location = New System.Drawing.Point(732, 2280)
        Me.IncluirCheck.Name = "IncluirCheck"
        Me.IncluirCheck.Size = New System.Drawing.Size(230, 22)
        Me.IncluirCheck.TabIndex = 357
        '
        'InfoLabel
        '
        Me.InfoLabel.Location = New System.Drawing.Point(12, 2308)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(230, 22)
        Me.InfoLabel.TabIndex = 358
        '
        'Info_Adicional_1UltraTextEditor
        '
        Me.Info_Adicional_1UltraTextEditor.Location = New System.Drawing.Point(252, 2308)
        Me.Info_Adicional_1UltraTextEditor.Name = "Info_Adicional_1UltraTextEditor"
        Me.Info_Adicional_1UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Info_Adicional_1UltraTextEditor.TabIndex = 359
        '
        'Info_Adicional_2UltraTextEditor
        '
        Me.Info_Adicional_2UltraTextEditor.Location = New System.Drawing.Point(492, 2308)
        Me.Info_Adicional_2UltraTextEditor.Name = "Info_Adicional_2UltraTextEditor"
        Me.Info_Adicional_2UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Info_Adicional_2UltraTextEditor.TabIndex = 360
        '
        'Info_Adicional_3UltraTextEditor
        '
        Me.Info_Adicional_3UltraTextEditor.Location = New System.Drawing.Point(732, 2308)
        Me.Info_Adicional_3UltraTextEditor.Name = "Info_Adicional_3UltraTextEditor"
        Me.Info_Adicional_3UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Info_Adicional_3UltraTextEditor.TabIndex = 361
        '
        'Info_Adicional_4UltraTextEditor
        '
        Me.Info_Adicional_4UltraTextEditor.Location = New System.Drawing.Point(12, 2336)
        Me.Info_Adicional_4UltraTextEditor.Name = "Info_Adicional_4UltraTextEditor"
        Me.Info_Adicional_4UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Info_Adicional_4UltraTextEditor.TabIndex = 362
        '
        'Info_Adicional_5UltraTextEditor
        '
        Me.Info_Adicional_5UltraTextEditor.Location = New System.Drawing.Point(252, 2336)
        Me.Info_Adicional_5UltraTextEditor.Name = "Info_Adicional_5UltraTextEditor"
        Me.Info_Adicional_5UltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Info_Adicional_5UltraTextEditor.TabIndex = 363
        '
        'InfoExtraLabel
        '
        Me.InfoExtraLabel.Location = New System.Drawing.Point(492, 2336)
        Me.InfoExtraLabel.Name = "InfoExtraLabel"
        Me.InfoExtraLabel.Size = New System.Drawing.Size(230, 22)
        Me.InfoExtraLabel.TabIndex = 364
        '
        'InfoExtra2Label
        '
        Me.InfoExtra2Label.Location = New System.Drawing.Point(732, 2336)
        Me.InfoExtra2Label.Name = "InfoExtra2Label"
        Me.InfoExtra2Label.Size = New System.Drawing.Size(230, 22)
        Me.InfoExtra2Label.TabIndex = 365
        '
        'IVABuscar
        '
        Me.IVABuscar.Location = New System.Drawing.Point(12, 2364)
        Me.IVABuscar.Name = "IVABuscar"
        Me.IVABuscar.Size = New System.Drawing.Size(230, 22)
        Me.IVABuscar.TabIndex = 366
        '
        'IVALookup
        '
        Me.IVALookup.Location = New System.Drawing.Point(252, 2364)
        Me.IVALookup.Name = "IVALookup"
        Me.IVALookup.Size = New System.Drawing.Size(230, 22)
        Me.IVALookup.TabIndex = 367
        '
        'IVAMto
        '
        Me.IVAMto.Location = New System.Drawing.Point(492, 2364)
        Me.IVAMto.Name = "IVAMto"
        Me.IVAMto.Size = New System.Drawing.Size(230, 22)
        Me.IVAMto.TabIndex = 368
        '
        'IVA2Buscar
        '
        Me.IVA2Buscar.Location = New System.Drawing.Point(732, 2364)
        Me.IVA2Buscar.Name = "IVA2Buscar"
        Me.IVA2Buscar.Size = New System.Drawing.Size(230, 22)
        Me.IVA2Buscar.TabIndex = 369
        '
        'IVA2Mto
        '
        Me.IVA2Mto.Location = New System.Drawing.Point(12, 2392)
        Me.IVA2Mto.Name = "IVA2Mto"
        Me.IVA2Mto.Size = New System.Drawing.Size(230, 22)
        Me.IVA2Mto.TabIndex = 370
        '
        'IVA_2LabelLookup
        '
        Me.IVA_2LabelLookup.Location = New System.Drawing.Point(252, 2392)
        Me.IVA_2LabelLookup.Name = "IVA_2LabelLookup"
        Me.IVA_2LabelLookup.Size = New System.Drawing.Size(230, 22)
        Me.IVA_2LabelLookup.TabIndex = 371
        '
        'IVAVBuscar
        '
        Me.IVAVBuscar.Location = New System.Drawing.Point(492, 2392)
        Me.IVAVBuscar.Name = "IVAVBuscar"
        Me.IVAVBuscar.Size = New System.Drawing.Size(230, 22)
        Me.IVAVBuscar.TabIndex = 372
        '
        'IVAVLookup
        '
        Me.IVAVLookup.Location = New System.Drawing.Point(732, 2392)
        Me.IVAVLookup.Name = "IVAVLookup"
        Me.IVAVLookup.Size = New System.Drawing.Size(230, 22)
        Me.IVAVLookup.TabIndex = 373
        '
        'IVAVMto
        '
        Me.IVAVMto.Location = New System.Drawing.Point(12, 2420)
        Me.IVAVMto.Name = "IVAVMto"
        Me.IVAVMto.Size = New System.Drawing.Size(230, 22)
        Me.IVAVMto.TabIndex = 374
        '
        'IxverencionesLabel
        '
        Me.IxverencionesLabel.Location = New System.Drawing.Point(252, 2420)
        Me.IxverencionesLabel.Name = "IxverencionesLabel"
        Me.IxverencionesLabel.Size = New System.Drawing.Size(230, 22)
        Me.IxverencionesLabel.TabIndex = 375
        '
        'Ixverenciones2Label
        '
        Me.Ixverenciones2Label.Location = New System.Drawing.Point(492, 2420)
        Me.Ixverenciones2Label.Name = "Ixverenciones2Label"
        Me.Ixverenciones2Label.Size = New System.Drawing.Size(230, 22)
        Me.Ixverenciones2Label.TabIndex = 376
        '
        'KeyWords
        '
        Me.KeyWords.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "KeyWords", True))
        Me.KeyWords.Location = New System.Drawing.Point(732, 2420)
        Me.KeyWords.Name = "KeyWords"
        Me.KeyWords.Size = New System.Drawing.Size(230, 22)
        Me.KeyWords.TabIndex = 377
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 2448)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(230, 22)
        Me.Label10.TabIndex = 378
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(252, 2448)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(230, 22)
        Me.Label11.TabIndex = 379
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(492, 2448)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(230, 22)
        Me.Label15.TabIndex = 380
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(732, 2448)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(230, 22)
        Me.Label16.TabIndex = 381
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(12, 2476)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 22)
        Me.Label17.TabIndex = 382
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(252, 2476)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(230, 22)
        Me.Label18.TabIndex = 383
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(492, 2476)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(230, 22)
        Me.Label19.TabIndex = 384
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(732, 2476)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(230, 22)
        Me.Label20.TabIndex = 385
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(12, 2504)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(230, 22)
        Me.Label21.TabIndex = 386
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(252, 2504)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(230, 22)
        Me.Label22.TabIndex = 387
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(492, 2504)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(230, 22)
        Me.Label23.TabIndex = 388
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(732, 2504)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(230, 22)
        Me.Label24.TabIndex = 389
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(12, 2532)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(230, 22)
        Me.Label26.TabIndex = 390
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(252, 2532)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(230, 22)
        Me.Label27.TabIndex = 391
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(492, 2532)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(230, 22)
        Me.Label28.TabIndex = 392
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(732, 2532)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(230, 22)
        Me.Label37.TabIndex = 393
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(12, 2560)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(230, 22)
        Me.Label41.TabIndex = 394
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(252, 2560)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(230, 22)
        Me.Label43.TabIndex = 395
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(492, 2560)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(230, 22)
        Me.Label46.TabIndex = 396
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(732, 2560)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(230, 22)
        Me.Label47.TabIndex = 397
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(12, 2588)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(230, 22)
        Me.Label51.TabIndex = 398
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(252, 2588)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(230, 22)
        Me.Label52.TabIndex = 399
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(492, 2588)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(230, 22)
        Me.Label53.TabIndex = 400
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(732, 2588)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(230, 22)
        Me.Label54.TabIndex = 401
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(12, 2616)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(230, 22)
        Me.Label69.TabIndex = 402
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(252, 2616)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(230, 22)
        Me.Label73.TabIndex = 403
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(492, 2616)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(230, 22)
        Me.Label75.TabIndex = 404
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(732, 2616)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(230, 22)
        Me.Label77.TabIndex = 405
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(12, 2644)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(230, 22)
        Me.Label88.TabIndex = 406
        '
        'Lbl_Precio_Por_Unidad
        '
        Me.Lbl_Precio_Por_Unidad.Location = New System.Drawing.Point(252, 2644)
        Me.Lbl_Precio_Por_Unidad.Name = "Lbl_Precio_Por_Unidad"
        Me.Lbl_Precio_Por_Unidad.Size = New System.Drawing.Size(230, 22)
        Me.Lbl_Precio_Por_Unidad.TabIndex = 407
        '
        'Lbl_Precio_Por_Unidad_1
        '
        Me.Lbl_Precio_Por_Unidad_1.Location = New System.Drawing.Point(492, 2644)
        Me.Lbl_Precio_Por_Unidad_1.Name = "Lbl_Precio_Por_Unidad_1"
        Me.Lbl_Precio_Por_Unidad_1.Size = New System.Drawing.Size(230, 22)
        Me.Lbl_Precio_Por_Unidad_1.TabIndex = 408
        '
        'Lbl_Precio_Por_Unidad_2
        '
        Me.Lbl_Precio_Por_Unidad_2.Location = New System.Drawing.Point(732, 2644)
        Me.Lbl_Precio_Por_Unidad_2.Name = "Lbl_Precio_Por_Unidad_2"
        Me.Lbl_Precio_Por_Unidad_2.Size = New System.Drawing.Size(230, 22)
        Me.Lbl_Precio_Por_Unidad_2.TabIndex = 409
        '
        'Lbl_Precio_Por_Unidad_3
        '
        Me.Lbl_Precio_Por_Unidad_3.Location = New System.Drawing.Point(12, 2672)
        Me.Lbl_Precio_Por_Unidad_3.Name = "Lbl_Precio_Por_Unidad_3"
        Me.Lbl_Precio_Por_Unidad_3.Size = New System.Drawing.Size(230, 22)
        Me.Lbl_Precio_Por_Unidad_3.TabIndex = 410
        '
        'Lbl_Precio_Por_Unidad_4
        '
        Me.Lbl_Precio_Por_Unidad_4.Location = New System.Drawing.Point(252, 2672)
        Me.Lbl_Precio_Por_Unidad_4.Name = "Lbl_Precio_Por_Unidad_4"
        Me.Lbl_Precio_Por_Unidad_4.Size = New System.Drawing.Size(230, 22)
        Me.Lbl_Precio_Por_Unidad_4.TabIndex = 411
        '
        'LblDescripcion
        '
        Me.LblDescripcion.Location = New System.Drawing.Point(492, 2672)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(230, 22)
        Me.LblDescripcion.TabIndex = 412
        '
        'LblRegimenIVA_Forzado
        '
        Me.LblRegimenIVA_Forzado.Location = New System.Drawing.Point(732, 2672)
        Me.LblRegimenIVA_Forzado.Name = "LblRegimenIVA_Forzado"
        Me.LblRegimenIVA_Forzado.Size = New System.Drawing.Size(230, 22)
        Me.LblRegimenIVA_Forzado.TabIndex = 413
        '
        'LblRegimenIVA_ForzadoDos
        '
        Me.LblRegimenIVA_ForzadoDos.Location = New System.Drawing.Point(12, 2700)
        Me.LblRegimenIVA_ForzadoDos.Name = "LblRegimenIVA_ForzadoDos"
        Me.LblRegimenIVA_ForzadoDos.Size = New System.Drawing.Size(230, 22)
        Me.LblRegimenIVA_ForzadoDos.TabIndex = 414
        '
        'Libre1
        '
        Me.Libre1.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Libre1", True))
        Me.Libre1.Location = New System.Drawing.Point(252, 2700)
        Me.Libre1.Name = "Libre1"
        Me.Libre1.Size = New System.Drawing.Size(230, 22)
        Me.Libre1.TabIndex = 415
        '
        'Lkp_Lote_Trazabilidad_Perfil
        '
        Me.Lkp_Lote_Trazabilidad_Perfil.Location = New System.Drawing.Point(492, 2700)
        Me.Lkp_Lote_Trazabilidad_Perfil.Name = "Lkp_Lote_Trazabilidad_Perfil"
        Me.Lkp_Lote_Trazabilidad_Perfil.Size = New System.Drawing.Size(230, 22)
        Me.Lkp_Lote_Trazabilidad_Perfil.TabIndex = 416
        '
        'MarcaBuscar
        '
        Me.MarcaBuscar.Location = New System.Drawing.Point(732, 2700)
        Me.MarcaBuscar.Name = "MarcaBuscar"
        Me.MarcaBuscar.Size = New System.Drawing.Size(230, 22)
        Me.MarcaBuscar.TabIndex = 417
        '
        'MargenLabel
        '
        Me.MargenLabel.Location = New System.Drawing.Point(12, 2728)
        Me.MargenLabel.Name = "MargenLabel"
        Me.MargenLabel.Size = New System.Drawing.Size(230, 22)
        Me.MargenLabel.TabIndex = 418
        '
        'Maximo_Articulos_CombinadoUltraMaskedEdit
        '
        Me.Maximo_Articulos_CombinadoUltraMaskedEdit.Location = New System.Drawing.Point(252, 2728)
        Me.Maximo_Articulos_CombinadoUltraMaskedEdit.Name = "Maximo_Articulos_CombinadoUltraMaskedEdit"
        Me.Maximo_Articulos_CombinadoUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Maximo_Articulos_CombinadoUltraMaskedEdit.TabIndex = 419
        '
        'MensajeLabel
        '
        Me.MensajeLabel.Location = New System.Drawing.Point(492, 2728)
        Me.MensajeLabel.Name = "MensajeLabel"
        Me.MensajeLabel.Size = New System.Drawing.Size(230, 22)
        Me.MensajeLabel.TabIndex = 420
        '
        'Modelo
        '
        Me.Modelo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Modelo", True))
        Me.Modelo.Location = New System.Drawing.Point(732, 2728)
        Me.Modelo.Name = "Modelo"
        Me.Modelo.Size = New System.Drawing.Size(230, 22)
        Me.Modelo.TabIndex = 421
        '
        'ModeloLabel
        '
        Me.ModeloLabel.Location = New System.Drawing.Point(12, 2756)
        Me.ModeloLabel.Name = "ModeloLabel"
        Me.ModeloLabel.Size = New System.Drawing.Size(230, 22)
        Me.ModeloLabel.TabIndex = 422
        '
        'Modo1Label
        '
        Me.Modo1Label.Location = New System.Drawing.Point(252, 2756)
        Me.Modo1Label.Name = "Modo1Label"
        Me.Modo1Label.Size = New System.Drawing.Size(230, 22)
        Me.Modo1Label.TabIndex = 423
        '
        'Modo2Label
        '
        Me.Modo2Label.Location = New System.Drawing.Point(492, 2756)
        Me.Modo2Label.Name = "Modo2Label"
        Me.Modo2Label.Size = New System.Drawing.Size(230, 22)
        Me.Modo2Label.TabIndex = 424
        '
        'Modo_VentaUltraCombo
        '
        Me.Modo_VentaUltraCombo.Location = New System.Drawing.Point(732, 2756)
        Me.Modo_VentaUltraCombo.Name = "Modo_VentaUltraCombo"
        Me.Modo_VentaUltraCombo.Size = New System.Drawing.Size(230, 22)
        Me.Modo_VentaUltraCombo.TabIndex = 425
        '
        'ModoOptionSet
        '
        Me.ModoOptionSet.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4, ValueListItem5})
        Me.ModoOptionSet.Location = New System.Drawing.Point(12, 2784)
        Me.ModoOptionSet.Name = "ModoOptionSet"
        Me.ModoOptionSet.Size = New System.Drawing.Size(230, 22)
        Me.ModoOptionSet.TabIndex = 426
        '
        'Motivo_Bloqueo_Compras
        '
        Me.Motivo_Bloqueo_Compras.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Motivo_Bloqueo_Compras", True))
        Me.Motivo_Bloqueo_Compras.Location = New System.Drawing.Point(252, 2784)
        Me.Motivo_Bloqueo_Compras.Name = "Motivo_Bloqueo_Compras"
        Me.Motivo_Bloqueo_Compras.Size = New System.Drawing.Size(230, 22)
        Me.Motivo_Bloqueo_Compras.TabIndex = 427
        '
        'Motivo_Bloqueo_ComprasLabel
        '
        Me.Motivo_Bloqueo_ComprasLabel.Location = New System.Drawing.Point(492, 2784)
        Me.Motivo_Bloqueo_ComprasLabel.Name = "Motivo_Bloqueo_ComprasLabel"
        Me.Motivo_Bloqueo_ComprasLabel.Size = New System.Drawing.Size(230, 22)
        Me.Motivo_Bloqueo_ComprasLabel.TabIndex = 428
        '
        'Motivo_Bloqueo_VentasLabel
        '
        Me.Motivo_Bloqueo_VentasLabel.Location = New System.Drawing.Point(732, 2784)
        Me.Motivo_Bloqueo_VentasLabel.Name = "Motivo_Bloqueo_VentasLabel"
        Me.Motivo_Bloqueo_VentasLabel.Size = New System.Drawing.Size(230, 22)
        Me.Motivo_Bloqueo_VentasLabel.TabIndex = 429
        '
        'Mto_Lote_Trazabilidad_Perfil
        '
        Me.Mto_Lote_Trazabilidad_Perfil.Location = New System.Drawing.Point(12, 2812)
        Me.Mto_Lote_Trazabilidad_Perfil.Name = "Mto_Lote_Trazabilidad_Perfil"
        Me.Mto_Lote_Trazabilidad_Perfil.Size = New System.Drawing.Size(230, 22)
        Me.Mto_Lote_Trazabilidad_Perfil.TabIndex = 430
        '
        'MtoConfigGuardarropa
        '
        Me.MtoConfigGuardarropa.Location = New System.Drawing.Point(252, 2812)
        Me.MtoConfigGuardarropa.Name = "MtoConfigGuardarropa"
        Me.MtoConfigGuardarropa.Size = New System.Drawing.Size(230, 22)
        Me.MtoConfigGuardarropa.TabIndex = 431
        '
        'MtoIVA_Venta
        '
        Me.MtoIVA_Venta.Location = New System.Drawing.Point(492, 2812)
        Me.MtoIVA_Venta.Name = "MtoIVA_Venta"
        Me.MtoIVA_Venta.Size = New System.Drawing.Size(230, 22)
        Me.MtoIVA_Venta.TabIndex = 432
        '
        'MtoMarca
        '
        Me.MtoMarca.Location = New System.Drawing.Point(732, 2812)
        Me.MtoMarca.Name = "MtoMarca"
        Me.MtoMarca.Size = New System.Drawing.Size(230, 22)
        Me.MtoMarca.TabIndex = 433
        '
        'MtoTemporada
        '
        Me.MtoTemporada.Location = New System.Drawing.Point(12, 2840)
        Me.MtoTemporada.Name = "MtoTemporada"
        Me.MtoTemporada.Size = New System.Drawing.Size(230, 22)
        Me.MtoTemporada.TabIndex = 434
        '
        'MtoTipoArticulo
        '
        Me.MtoTipoArticulo.Location = New System.Drawing.Point(252, 2840)
        Me.MtoTipoArticulo.Name = "MtoTipoArticulo"
        Me.MtoTipoArticulo.Size = New System.Drawing.Size(230, 22)
        Me.MtoTipoArticulo.TabIndex = 435
        '
        'Multiplo_RedondeoUltraMaskedEdit
        '
        Me.Multiplo_RedondeoUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Multiplo_Redondeo", True))
        Me.Multiplo_RedondeoUltraMaskedEdit.Location = New System.Drawing.Point(492, 2840)
        Me.Multiplo_RedondeoUltraMaskedEdit.Name = "Multiplo_RedondeoUltraMaskedEdit"
        Me.Multiplo_RedondeoUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Multiplo_RedondeoUltraMaskedEdit.TabIndex = 436
        '
        'NO_VenderComoInvitacion
        '
        Me.NO_VenderComoInvitacion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "NO_VenderComoInvitacion", True))
        Me.NO_VenderComoInvitacion.Location = New System.Drawing.Point(732, 2840)
        Me.NO_VenderComoInvitacion.Name = "NO_VenderComoInvitacion"
        Me.NO_VenderComoInvitacion.Size = New System.Drawing.Size(230, 22)
        Me.NO_VenderComoInvitacion.TabIndex = 437
        '
        'NoAplicarCheck
        '
        Me.NoAplicarCheck.Location = New System.Drawing.Point(12, 2868)
        Me.NoAplicarCheck.Name = "NoAplicarCheck"
        Me.NoAplicarCheck.Size = New System.Drawing.Size(230, 22)
        Me.NoAplicarCheck.TabIndex = 438
        '
        'Nombre1Label
        '
        Me.Nombre1Label.Location = New System.Drawing.Point(252, 2868)
        Me.Nombre1Label.Name = "Nombre1Label"
        Me.Nombre1Label.Size = New System.Drawing.Size(230, 22)
        Me.Nombre1Label.TabIndex = 439
        '
        'Nombre2Label
        '
        Me.Nombre2Label.Location = New System.Drawing.Point(492, 2868)
        Me.Nombre2Label.Name = "Nombre2Label"
        Me.Nombre2Label.Size = New System.Drawing.Size(230, 22)
        Me.Nombre2Label.TabIndex = 440
        '
        'Nombre_Definicion1Label
        '
        Me.Nombre_Definicion1Label.Location = New System.Drawing.Point(732, 2868)
        Me.Nombre_Definicion1Label.Name = "Nombre_Definicion1Label"
        Me.Nombre_Definicion1Label.Size = New System.Drawing.Size(230, 22)
        Me.Nombre_Definicion1Label.TabIndex = 441
        '
        'Nombre_DefinicionTyC_1
        '
        Me.Nombre_DefinicionTyC_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Nombre_DefinicionTyC_1", True))
        Me.Nombre_DefinicionTyC_1.Location = New System.Drawing.Point(12, 2896)
        Me.Nombre_DefinicionTyC_1.Name = "Nombre_DefinicionTyC_1"
        Me.Nombre_DefinicionTyC_1.Size = New System.Drawing.Size(230, 22)
        Me.Nombre_DefinicionTyC_1.TabIndex = 442
        '
        'Nombre_DefinicionTyC_2
        '
        Me.Nombre_DefinicionTyC_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Nombre_DefinicionTyC_2", True))
        Me.Nombre_DefinicionTyC_2.Location = New System.Drawing.Point(252, 2896)
        Me.Nombre_DefinicionTyC_2.Name = "Nombre_DefinicionTyC_2"
        Me.Nombre_DefinicionTyC_2.Size = New System.Drawing.Size(230, 22)
        Me.Nombre_DefinicionTyC_2.TabIndex = 443
        '
        'Nombre_DefinicionTyC_3
        '
        Me.Nombre_DefinicionTyC_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Nombre_DefinicionTyC_3", True))
        Me.Nombre_DefinicionTyC_3.Location = New System.Drawing.Point(492, 2896)
        Me.Nombre_DefinicionTyC_3.Name = "Nombre_DefinicionTyC_3"
        Me.Nombre_DefinicionTyC_3.Size = New System.Drawing.Size(230, 22)
        Me.Nombre_DefinicionTyC_3.TabIndex = 444
        '
        'Nombre_Proveedor_HabitualUltraTextEditor
        '
        Me.Nombre_Proveedor_HabitualUltraTextEditor.Location = New System.Drawing.Point(732, 2896)
        Me.Nombre_Proveedor_HabitualUltraTextEditor.Name = "Nombre_Proveedor_HabitualUltraTextEditor"
        Me.Nombre_Proveedor_HabitualUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Nombre_Proveedor_HabitualUltraTextEditor.TabIndex = 445
        '
        'Nota1Label
        '
        Me.Nota1Label.Location = New System.Drawing.Point(12, 2924)
        Me.Nota1Label.Name = "Nota1Label"
        Me.Nota1Label.Size = New System.Drawing.Size(230, 22)
        Me.Nota1Label.TabIndex = 446
        '
        'Nota2Label
        '
        Me.Nota2Label.Location = New System.Drawing.Point(252, 2924)
        Me.Nota2Label.Name = "Nota2Label"
        Me.Nota2Label.Size = New System.Drawing.Size(230, 22)
        Me.Nota2Label.TabIndex = 447
        '
        'NOUltraMaskedEdit
        '
        Me.NOUltraMaskedEdit.Location = New System.Drawing.Point(492, 2924)
        Me.NOUltraMaskedEdit.Name = "NOUltraMaskedEdit"
        Me.NOUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.NOUltraMaskedEdit.TabIndex = 448
        '
        'Num_Impresiones_Guardarropa
        '
        Me.Num_Impresiones_Guardarropa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Num_Impresiones_Guardarropa", True))
        Me.Num_Impresiones_Guardarropa.Location = New System.Drawing.Point(732, 2924)
        Me.Num_Impresiones_Guardarropa.Name = "Num_Impresiones_Guardarropa"
        Me.Num_Impresiones_Guardarropa.Size = New System.Drawing.Size(230, 22)
        Me.Num_Impresiones_Guardarropa.TabIndex = 449
        '
        'NumeroLabel
        '
        Me.NumeroLabel.Location = New System.Drawing.Point(12, 2952)
        Me.NumeroLabel.Name = "NumeroLabel"
        Me.NumeroLabel.Size = New System.Drawing.Size(230, 22)
        Me.NumeroLabel.TabIndex = 450
        '
        'Numero_Consumiciones_Entrada
        '
        Me.Numero_Consumiciones_Entrada.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Numero_Consumiciones_Entrada", True))
        Me.Numero_Consumiciones_Entrada.Location = New System.Drawing.Point(252, 2952)
        Me.Numero_Consumiciones_Entrada.Name = "Numero_Consumiciones_Entrada"
        Me.Numero_Consumiciones_Entrada.Size = New System.Drawing.Size(230, 22)
        Me.Numero_Consumiciones_Entrada.TabIndex = 451
        '
        'Numero_Consumiciones_EntradaLabel
        '
        Me.Numero_Consumiciones_EntradaLabel.Location = New System.Drawing.Point(492, 2952)
        Me.Numero_Consumiciones_EntradaLabel.Name = "Numero_Consumiciones_EntradaLabel"
        Me.Numero_Consumiciones_EntradaLabel.Size = New System.Drawing.Size(230, 22)
        Me.Numero_Consumiciones_EntradaLabel.TabIndex = 452
        '
        'Numero_Prendas
        '
        Me.Numero_Prendas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Numero_Prendas", True))
        Me.Numero_Prendas.Location = New System.Drawing.Point(732, 2952)
        Me.Numero_Prendas.Name = "Numero_Prendas"
        Me.Numero_Prendas.Size = New System.Drawing.Size(230, 22)
        Me.Numero_Prendas.TabIndex = 453
        '
        'Numero_PrendasLabel
        '
        Me.Numero_PrendasLabel.Location = New System.Drawing.Point(12, 2980)
        Me.Numero_PrendasLabel.Name = "Numero_PrendasLabel"
        Me.Numero_PrendasLabel.Size = New System.Drawing.Size(230, 22)
        Me.Numero_PrendasLabel.TabIndex = 454
        '
        'Numero_VisibleUltraTextEditor
        '
        Me.Numero_VisibleUltraTextEditor.Location = New System.Drawing.Point(252, 2980)
        Me.Numero_VisibleUltraTextEditor.Name = "Numero_VisibleUltraTextEditor"
        Me.Numero_VisibleUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Numero_VisibleUltraTextEditor.TabIndex = 455
        '
        'Obligatoriedad_CombinadoUltraOptionSet
        '
        Me.Obligatoriedad_CombinadoUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Obligatoriedad_Combinado", True))
        Me.Obligatoriedad_CombinadoUltraOptionSet.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem6, ValueListItem7, ValueListItem8})
        Me.Obligatoriedad_CombinadoUltraOptionSet.Location = New System.Drawing.Point(492, 2980)
        Me.Obligatoriedad_CombinadoUltraOptionSet.Name = "Obligatoriedad_CombinadoUltraOptionSet"
        Me.Obligatoriedad_CombinadoUltraOptionSet.Size = New System.Drawing.Size(230, 22)
        Me.Obligatoriedad_CombinadoUltraOptionSet.TabIndex = 456
        '
        'ObservacionesLabel
        '
        Me.ObservacionesLabel.Location = New System.Drawing.Point(732, 2980)
        Me.ObservacionesLabel.Name = "ObservacionesLabel"
        Me.ObservacionesLabel.Size = New System.Drawing.Size(230, 22)
        Me.ObservacionesLabel.TabIndex = 457
        '
        'Observaciones_FacturLabel
        '
        Me.Observaciones_FacturLabel.Location = New System.Drawing.Point(12, 3008)
        Me.Observaciones_FacturLabel.Name = "Observaciones_FacturLabel"
        Me.Observaciones_FacturLabel.Size = New System.Drawing.Size(230, 22)
        Me.Observaciones_FacturLabel.TabIndex = 458
        '
        'Oferta1_Dto
        '
        Me.Oferta1_Dto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta1_Dto", True))
        Me.Oferta1_Dto.Location = New System.Drawing.Point(252, 3008)
        Me.Oferta1_Dto.Name = "Oferta1_Dto"
        Me.Oferta1_Dto.Size = New System.Drawing.Size(230, 22)
        Me.Oferta1_Dto.TabIndex = 459
        '
        'Oferta1_DtoLabel
        '
        Me.Oferta1_DtoLabel.Location = New System.Drawing.Point(492, 3008)
        Me.Oferta1_DtoLabel.Name = "Oferta1_DtoLabel"
        Me.Oferta1_DtoLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta1_DtoLabel.TabIndex = 460
        '
        'Oferta1_Precio
        '
        Me.Oferta1_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta1_Precio", True))
        Me.Oferta1_Precio.Location = New System.Drawing.Point(732, 3008)
        Me.Oferta1_Precio.Name = "Oferta1_Precio"
        Me.Oferta1_Precio.Size = New System.Drawing.Size(230, 22)
        Me.Oferta1_Precio.TabIndex = 461
        '
        'Oferta1_PrecioLabel
        '
        Me.Oferta1_PrecioLabel.Location = New System.Drawing.Point(12, 3036)
        Me.Oferta1_PrecioLabel.Name = "Oferta1_PrecioLabel"
        Me.Oferta1_PrecioLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta1_PrecioLabel.TabIndex = 462
        '
        'Oferta2_Cada_x_Uds
        '
        Me.Oferta2_Cada_x_Uds.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta2_Cada_x_Uds", True))
        Me.Oferta2_Cada_x_Uds.Location = New System.Drawing.Point(252, 3036)
        Me.Oferta2_Cada_x_Uds.Name = "Oferta2_Cada_x_Uds"
        Me.Oferta2_Cada_x_Uds.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Cada_x_Uds.TabIndex = 463
        '
        'Oferta2_Cada_x_UdsLabel
        '
        Me.Oferta2_Cada_x_UdsLabel.Location = New System.Drawing.Point(492, 3036)
        Me.Oferta2_Cada_x_UdsLabel.Name = "Oferta2_Cada_x_UdsLabel"
        Me.Oferta2_Cada_x_UdsLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Cada_x_UdsLabel.TabIndex = 464
        '
        'Oferta2_Cada_x_UdsHOSLabel
        '
        Me.Oferta2_Cada_x_UdsHOSLabel.Location = New System.Drawing.Point(732, 3036)
        Me.Oferta2_Cada_x_UdsHOSLabel.Name = "Oferta2_Cada_x_UdsHOSLabel"
        Me.Oferta2_Cada_x_UdsHOSLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Cada_x_UdsHOSLabel.TabIndex = 465
        '
        'Oferta2_Dep_Regalo
        '
        Me.Oferta2_Dep_Regalo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta2_Dep_Regalo", True))
        Me.Oferta2_Dep_Regalo.Location = New System.Drawing.Point(12, 3064)
        Me.Oferta2_Dep_Regalo.Name = "Oferta2_Dep_Regalo"
        Me.Oferta2_Dep_Regalo.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Dep_Regalo.TabIndex = 466
        '
        'Oferta2_Dep_RegaloBuscar
        '
        Me.Oferta2_Dep_RegaloBuscar.Location = New System.Drawing.Point(252, 3064)
        Me.Oferta2_Dep_RegaloBuscar.Name = "Oferta2_Dep_RegaloBuscar"
        Me.Oferta2_Dep_RegaloBuscar.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Dep_RegaloBuscar.TabIndex = 467
        '
        'Oferta2_Dep_RegaloLabel
        '
        Me.Oferta2_Dep_RegaloLabel.Location = New System.Drawing.Point(492, 3064)
        Me.Oferta2_Dep_RegaloLabel.Name = "Oferta2_Dep_RegaloLabel"
        Me.Oferta2_Dep_RegaloLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Dep_RegaloLabel.TabIndex = 468
        '
        'Oferta2_Dep_RegaloHOSLabel
        '
        Me.Oferta2_Dep_RegaloHOSLabel.Location = New System.Drawing.Point(732, 3064)
        Me.Oferta2_Dep_RegaloHOSLabel.Name = "Oferta2_Dep_RegaloHOSLabel"
        Me.Oferta2_Dep_RegaloHOSLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Dep_RegaloHOSLabel.TabIndex = 469
        '
        'Oferta2_Dep_RegaloLookupLabel
        '
        Me.Oferta2_Dep_RegaloLookupLabel.Location = New System.Drawing.Point(12, 3092)
        Me.Oferta2_Dep_RegaloLookupLabel.Name = "Oferta2_Dep_RegaloLookupLabel"
        Me.Oferta2_Dep_RegaloLookupLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Dep_RegaloLookupLabel.TabIndex = 470
        '
        'Oferta2_Descrip_Regalo
        '
        Me.Oferta2_Descrip_Regalo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta2_Descrip_Regalo", True))
        Me.Oferta2_Descrip_Regalo.Location = New System.Drawing.Point(252, 3092)
        Me.Oferta2_Descrip_Regalo.Name = "Oferta2_Descrip_Regalo"
        Me.Oferta2_Descrip_Regalo.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Descrip_Regalo.TabIndex = 471
        '
        'Oferta2_Descrip_RegaloLabel
        '
        Me.Oferta2_Descrip_RegaloLabel.Location = New System.Drawing.Point(492, 3092)
        Me.Oferta2_Descrip_RegaloLabel.Name = "Oferta2_Descrip_RegaloLabel"
        Me.Oferta2_Descrip_RegaloLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Descrip_RegaloLabel.TabIndex = 472
        '
        'Oferta2_Descrip_RegaloHOSLabel
        '
        Me.Oferta2_Descrip_RegaloHOSLabel.Location = New System.Drawing.Point(732, 3092)
        Me.Oferta2_Descrip_RegaloHOSLabel.Name = "Oferta2_Descrip_RegaloHOSLabel"
        Me.Oferta2_Descrip_RegaloHOSLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Descrip_RegaloHOSLabel.TabIndex = 473
        '
        'Oferta2_Plu_Regalo
        '
        Me.Oferta2_Plu_Regalo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta2_Plu_Regalo", True))
        Me.Oferta2_Plu_Regalo.Location = New System.Drawing.Point(12, 3120)
        Me.Oferta2_Plu_Regalo.Name = "Oferta2_Plu_Regalo"
        Me.Oferta2_Plu_Regalo.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Plu_Regalo.TabIndex = 474
        '
        'Oferta2_Plu_RegaloBuscar
        '
        Me.Oferta2_Plu_RegaloBuscar.Location = New System.Drawing.Point(252, 3120)
        Me.Oferta2_Plu_RegaloBuscar.Name = "Oferta2_Plu_RegaloBuscar"
        Me.Oferta2_Plu_RegaloBuscar.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Plu_RegaloBuscar.TabIndex = 475
        '
        'Oferta2_Plu_RegaloLabel
        '
        Me.Oferta2_Plu_RegaloLabel.Location = New System.Drawing.Point(492, 3120)
        Me.Oferta2_Plu_RegaloLabel.Name = "Oferta2_Plu_RegaloLabel"
        Me.Oferta2_Plu_RegaloLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Plu_RegaloLabel.TabIndex = 476
        '
        'Oferta2_Plu_RegaloLookupLabel
        '
        Me.Oferta2_Plu_RegaloLookupLabel.Location = New System.Drawing.Point(732, 3120)
        Me.Oferta2_Plu_RegaloLookupLabel.Name = "Oferta2_Plu_RegaloLookupLabel"
        Me.Oferta2_Plu_RegaloLookupLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_Plu_RegaloLookupLabel.TabIndex = 477
        '
        'Oferta2_x_Uds_Regalo
        '
        Me.Oferta2_x_Uds_Regalo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta2_x_Uds_Regalo", True))
        Me.Oferta2_x_Uds_Regalo.Location = New System.Drawing.Point(12, 3148)
        Me.Oferta2_x_Uds_Regalo.Name = "Oferta2_x_Uds_Regalo"
        Me.Oferta2_x_Uds_Regalo.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_x_Uds_Regalo.TabIndex = 478
        '
        'Oferta2_x_Uds_RegaloLabel
        '
        Me.Oferta2_x_Uds_RegaloLabel.Location = New System.Drawing.Point(252, 3148)
        Me.Oferta2_x_Uds_RegaloLabel.Name = "Oferta2_x_Uds_RegaloLabel"
        Me.Oferta2_x_Uds_RegaloLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_x_Uds_RegaloLabel.TabIndex = 479
        '
        'Oferta2_x_Uds_RegaloHOSLabel
        '
        Me.Oferta2_x_Uds_RegaloHOSLabel.Location = New System.Drawing.Point(492, 3148)
        Me.Oferta2_x_Uds_RegaloHOSLabel.Name = "Oferta2_x_Uds_RegaloHOSLabel"
        Me.Oferta2_x_Uds_RegaloHOSLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta2_x_Uds_RegaloHOSLabel.TabIndex = 480
        '
        'Oferta3_Precio_Primeras
        '
        Me.Oferta3_Precio_Primeras.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta3_Precio_Primeras", True))
        Me.Oferta3_Precio_Primeras.Location = New System.Drawing.Point(732, 3148)
        Me.Oferta3_Precio_Primeras.Name = "Oferta3_Precio_Primeras"
        Me.Oferta3_Precio_Primeras.Size = New System.Drawing.Size(230, 22)
        Me.Oferta3_Precio_Primeras.TabIndex = 481
        '
        'Oferta3_Precio_Siguientes
        '
        Me.Oferta3_Precio_Siguientes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta3_Precio_Siguientes", True))
        Me.Oferta3_Precio_Siguientes.Location = New System.Drawing.Point(12, 3176)
        Me.Oferta3_Precio_Siguientes.Name = "Oferta3_Precio_Siguientes"
        Me.Oferta3_Precio_Siguientes.Size = New System.Drawing.Size(230, 22)
        Me.Oferta3_Precio_Siguientes.TabIndex = 482
        '
        'Oferta3_Precio_SiguientesLabel
        '
        Me.Oferta3_Precio_SiguientesLabel.Location = New System.Drawing.Point(252, 3176)
        Me.Oferta3_Precio_SiguientesLabel.Name = "Oferta3_Precio_SiguientesLabel"
        Me.Oferta3_Precio_SiguientesLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta3_Precio_SiguientesLabel.TabIndex = 483
        '
        'Oferta3_Primeras_x_Uds
        '
        Me.Oferta3_Primeras_x_Uds.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta3_Primeras_x_Uds", True))
        Me.Oferta3_Primeras_x_Uds.Location = New System.Drawing.Point(492, 3176)
        Me.Oferta3_Primeras_x_Uds.Name = "Oferta3_Primeras_x_Uds"
        Me.Oferta3_Primeras_x_Uds.Size = New System.Drawing.Size(230, 22)
        Me.Oferta3_Primeras_x_Uds.TabIndex = 484
        '
        'Oferta3_Primeras_x_UdsLabel
        '
        Me.Oferta3_Primeras_x_UdsLabel.Location = New System.Drawing.Point(732, 3176)
        Me.Oferta3_Primeras_x_UdsLabel.Name = "Oferta3_Primeras_x_UdsLabel"
        Me.Oferta3_Primeras_x_UdsLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta3_Primeras_x_UdsLabel.TabIndex = 485
        '
        'Oferta3_Siguientes_x_Uds
        '
        Me.Oferta3_Siguientes_x_Uds.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta3_Siguientes_x_Uds", True))
        Me.Oferta3_Siguientes_x_Uds.Location = New System.Drawing.Point(12, 3204)
        Me.Oferta3_Siguientes_x_Uds.Name = "Oferta3_Siguientes_x_Uds"
        Me.Oferta3_Siguientes_x_Uds.Size = New System.Drawing.Size(230, 22)
        Me.Oferta3_Siguientes_x_Uds.TabIndex = 486
        '
        'Oferta3_Siguientes_x_UdsLabel
        '
        Me.Oferta3_Siguientes_x_UdsLabel.Location = New System.Drawing.Point(252, 3204)
        Me.Oferta3_Siguientes_x_UdsLabel.Name = "Oferta3_Siguientes_x_UdsLabel"
        Me.Oferta3_Siguientes_x_UdsLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta3_Siguientes_x_UdsLabel.TabIndex = 487
        '
        'Oferta3_TipoPrecio_Primeras
        '
        Me.Oferta3_TipoPrecio_Primeras.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta3_TipoPrecio_Primeras", True))
        Me.Oferta3_TipoPrecio_Primeras.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem9, ValueListItem10})
        Me.Oferta3_TipoPrecio_Primeras.Location = New System.Drawing.Point(492, 3204)
        Me.Oferta3_TipoPrecio_Primeras.Name = "Oferta3_TipoPrecio_Primeras"
        Me.Oferta3_TipoPrecio_Primeras.Size = New System.Drawing.Size(230, 22)
        Me.Oferta3_TipoPrecio_Primeras.TabIndex = 488
        '
        'Oferta4_Cada_x_Uds
        '
        Me.Oferta4_Cada_x_Uds.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta4_Cada_x_Uds", True))
        Me.Oferta4_Cada_x_Uds.Location = New System.Drawing.Point(732, 3204)
        Me.Oferta4_Cada_x_Uds.Name = "Oferta4_Cada_x_Uds"
        Me.Oferta4_Cada_x_Uds.Size = New System.Drawing.Size(230, 22)
        Me.Oferta4_Cada_x_Uds.TabIndex = 489
        '
        'Oferta4_Cada_x_UdsLabel
        '
        Me.Oferta4_Cada_x_UdsLabel.Location = New System.Drawing.Point(12, 3232)
        Me.Oferta4_Cada_x_UdsLabel.Name = "Oferta4_Cada_x_UdsLabel"
        Me.Oferta4_Cada_x_UdsLabel.Size = New System.Drawing.Size(230, 22)
        Me.Oferta4_Cada_x_UdsLabel.TabIndex = 490
        '
        'Oferta4_Precio
        '
        Me.Oferta4_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta4_Precio", True))
        Me.Oferta4_Precio.Location = New System.Drawing.Point(252, 3232)
        Me.Oferta4_Precio.Name = "Oferta4_Precio"
        Me.Oferta4_Precio.Size = New System.Drawing.Size(230, 22)
        Me.Oferta4_Precio.TabIndex = 491
        '
        'Oferta5_Cantidad_1Label
        '
        Me.Oferta5_Cantidad_1Label.Location = New System.Drawing.Point(492, 3232)
        Me.Oferta5_Cantidad_1Label.Name = "Oferta5_Cantidad_1Label"
        Me.Oferta5_Cantidad_1Label.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Cantidad_1Label.TabIndex = 492
        '
        'Oferta5_Cantidad_3Label
        '
        Me.Oferta5_Cantidad_3Label.Location = New System.Drawing.Point(732, 3232)
        Me.Oferta5_Cantidad_3Label.Name = "Oferta5_Cantidad_3Label"
        Me.Oferta5_Cantidad_3Label.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Cantidad_3Label.TabIndex = 493
        '
        'Oferta5_Cantidad_4Label
        '
        Me.Oferta5_Cantidad_4Label.Location = New System.Drawing.Point(12, 3260)
        Me.Oferta5_Cantidad_4Label.Name = "Oferta5_Cantidad_4Label"
        Me.Oferta5_Cantidad_4Label.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Cantidad_4Label.TabIndex = 494
        '
        'Oferta5_Descuento_1
        '
        Me.Oferta5_Descuento_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Descuento_1", True))
        Me.Oferta5_Descuento_1.Location = New System.Drawing.Point(252, 3260)
        Me.Oferta5_Descuento_1.Name = "Oferta5_Descuento_1"
        Me.Oferta5_Descuento_1.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Descuento_1.TabIndex = 495
        '
        'Oferta5_Descuento_1Label
        '
        Me.Oferta5_Descuento_1Label.Location = New System.Drawing.Point(492, 3260)
        Me.Oferta5_Descuento_1Label.Name = "Oferta5_Descuento_1Label"
        Me.Oferta5_Descuento_1Label.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Descuento_1Label.TabIndex = 496
        '
        'Oferta5_Descuento_2
        '
        Me.Oferta5_Descuento_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Descuento_2", True))
        Me.Oferta5_Descuento_2.Location = New System.Drawing.Point(732, 3260)
        Me.Oferta5_Descuento_2.Name = "Oferta5_Descuento_2"
        Me.Oferta5_Descuento_2.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Descuento_2.TabIndex = 497
        '
        'Oferta5_Descuento_3
        '
        Me.Oferta5_Descuento_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Descuento_3", True))
        Me.Oferta5_Descuento_3.Location = New System.Drawing.Point(12, 3288)
        Me.Oferta5_Descuento_3.Name = "Oferta5_Descuento_3"
        Me.Oferta5_Descuento_3.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Descuento_3.TabIndex = 498
        '
        'Oferta5_Descuento_3Label
        '
        Me.Oferta5_Descuento_3Label.Location = New System.Drawing.Point(252, 3288)
        Me.Oferta5_Descuento_3Label.Name = "Oferta5_Descuento_3Label"
        Me.Oferta5_Descuento_3Label.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Descuento_3Label.TabIndex = 499
        '
        'Oferta5_Descuento_4
        '
        Me.Oferta5_Descuento_4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Descuento_4", True))
        Me.Oferta5_Descuento_4.Location = New System.Drawing.Point(492, 3288)
        Me.Oferta5_Descuento_4.Name = "Oferta5_Descuento_4"
        Me.Oferta5_Descuento_4.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Descuento_4.TabIndex = 500
        '
        'Oferta5_Descuento_4Label
        '
        Me.Oferta5_Descuento_4Label.Location = New System.Drawing.Point(732, 3288)
        Me.Oferta5_Descuento_4Label.Name = "Oferta5_Descuento_4Label"
        Me.Oferta5_Descuento_4Label.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Descuento_4Label.TabIndex = 501
        '
        'Oferta5_Desde_x_Uds_1
        '
        Me.Oferta5_Desde_x_Uds_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Desde_x_Uds_1", True))
        Me.Oferta5_Desde_x_Uds_1.Location = New System.Drawing.Point(12, 3316)
        Me.Oferta5_Desde_x_Uds_1.Name = "Oferta5_Desde_x_Uds_1"
        Me.Oferta5_Desde_x_Uds_1.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Desde_x_Uds_1.TabIndex = 502
        '
        'Oferta5_Desde_x_Uds_2
        '
        Me.Oferta5_Desde_x_Uds_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Desde_x_Uds_2", True))
        Me.Oferta5_Desde_x_Uds_2.Location = New System.Drawing.Point(252, 3316)
        Me.Oferta5_Desde_x_Uds_2.Name = "Oferta5_Desde_x_Uds_2"
        Me.Oferta5_Desde_x_Uds_2.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Desde_x_Uds_2.TabIndex = 503
        '
        'Oferta5_Desde_x_Uds_3
        '
        Me.Oferta5_Desde_x_Uds_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Desde_x_Uds_3", True))
        Me.Oferta5_Desde_x_Uds_3.Location = New System.Drawing.Point(492, 3316)
        Me.Oferta5_Desde_x_Uds_3.Name = "Oferta5_Desde_x_Uds_3"
        Me.Oferta5_Desde_x_Uds_3.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Desde_x_Uds_3.TabIndex = 504
        '
        'Oferta5_Desde_x_Uds_4
        '
        Me.Oferta5_Desde_x_Uds_4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Desde_x_Uds_4", True))
        Me.Oferta5_Desde_x_Uds_4.Location = New System.Drawing.Point(732, 3316)
        Me.Oferta5_Desde_x_Uds_4.Name = "Oferta5_Desde_x_Uds_4"
        Me.Oferta5_Desde_x_Uds_4.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Desde_x_Uds_4.TabIndex = 505
        '
        'Oferta5_Hasta_x_Uds_1
        '
        Me.Oferta5_Hasta_x_Uds_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Hasta_x_Uds_1", True))
        Me.Oferta5_Hasta_x_Uds_1.Location = New System.Drawing.Point(12, 3344)
        Me.Oferta5_Hasta_x_Uds_1.Name = "Oferta5_Hasta_x_Uds_1"
        Me.Oferta5_Hasta_x_Uds_1.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Hasta_x_Uds_1.TabIndex = 506
        '
        'Oferta5_Hasta_x_Uds_2
        '
        Me.Oferta5_Hasta_x_Uds_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Hasta_x_Uds_2", True))
        Me.Oferta5_Hasta_x_Uds_2.Location = New System.Drawing.Point(252, 3344)
        Me.Oferta5_Hasta_x_Uds_2.Name = "Oferta5_Hasta_x_Uds_2"
        Me.Oferta5_Hasta_x_Uds_2.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Hasta_x_Uds_2.TabIndex = 507
        '
        'Oferta5_Hasta_x_Uds_3
        '
        Me.Oferta5_Hasta_x_Uds_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Hasta_x_Uds_3", True))
        Me.Oferta5_Hasta_x_Uds_3.Location = New System.Drawing.Point(492, 3344)
        Me.Oferta5_Hasta_x_Uds_3.Name = "Oferta5_Hasta_x_Uds_3"
        Me.Oferta5_Hasta_x_Uds_3.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Hasta_x_Uds_3.TabIndex = 508
        '
        'Oferta5_Hasta_x_Uds_4
        '
        Me.Oferta5_Hasta_x_Uds_4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Hasta_x_Uds_4", True))
        Me.Oferta5_Hasta_x_Uds_4.Location = New System.Drawing.Point(732, 3344)
        Me.Oferta5_Hasta_x_Uds_4.Name = "Oferta5_Hasta_x_Uds_4"
        Me.Oferta5_Hasta_x_Uds_4.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Hasta_x_Uds_4.TabIndex = 509
        '
        'Oferta5_Importe_1Label
        '
        Me.Oferta5_Importe_1Label.Location = New System.Drawing.Point(12, 3372)
        Me.Oferta5_Importe_1Label.Name = "Oferta5_Importe_1Label"
        Me.Oferta5_Importe_1Label.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Importe_1Label.TabIndex = 510
        '
        'Oferta5_Importe_3Label
        '
        Me.Oferta5_Importe_3Label.Location = New System.Drawing.Point(252, 3372)
        Me.Oferta5_Importe_3Label.Name = "Oferta5_Importe_3Label"
        Me.Oferta5_Importe_3Label.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Importe_3Label.TabIndex = 511
        '
        'Oferta5_Importe_4Label
        '
        Me.Oferta5_Importe_4Label.Location = New System.Drawing.Point(492, 3372)
        Me.Oferta5_Importe_4Label.Name = "Oferta5_Importe_4Label"
        Me.Oferta5_Importe_4Label.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Importe_4Label.TabIndex = 512
        '
        'Oferta5_Precio_1
        '
        Me.Oferta5_Precio_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Precio_1", True))
        Me.Oferta5_Precio_1.Location = New System.Drawing.Point(732, 3372)
        Me.Oferta5_Precio_1.Name = "Oferta5_Precio_1"
        Me.Oferta5_Precio_1.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Precio_1.TabIndex = 513
        '
        'Oferta5_Precio_1Label
        '
        Me.Oferta5_Precio_1Label.Location = New System.Drawing.Point(12, 3400)
        Me.Oferta5_Precio_1Label.Name = "Oferta5_Precio_1Label"
        Me.Oferta5_Precio_1Label.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Precio_1Label.TabIndex = 514
        '
        'Oferta5_Precio_2
        '
        Me.Oferta5_Precio_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Precio_2", True))
        Me.Oferta5_Precio_2.Location = New System.Drawing.Point(252, 3400)
        Me.Oferta5_Precio_2.Name = "Oferta5_Precio_2"
        Me.Oferta5_Precio_2.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Precio_2.TabIndex = 515
        '
        'Oferta5_Precio_3
        '
        Me.Oferta5_Precio_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Precio_3", True))
        Me.Oferta5_Precio_3.Location = New System.Drawing.Point(492, 3400)
        Me.Oferta5_Precio_3.Name = "Oferta5_Precio_3"
        Me.Oferta5_Precio_3.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Precio_3.TabIndex = 516
        '
        'Oferta5_Precio_3Label
        '
        Me.Oferta5_Precio_3Label.Location = New System.Drawing.Point(732, 3400)
        Me.Oferta5_Precio_3Label.Name = "Oferta5_Precio_3Label"
        Me.Oferta5_Precio_3Label.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Precio_3Label.TabIndex = 517
        '
        'Oferta5_Precio_4
        '
        Me.Oferta5_Precio_4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Oferta5_Precio_4", True))
        Me.Oferta5_Precio_4.Location = New System.Drawing.Point(12, 3428)
        Me.Oferta5_Precio_4.Name = "Oferta5_Precio_4"
        Me.Oferta5_Precio_4.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Precio_4.TabIndex = 518
        '
        'Oferta5_Precio_4Label
        '
        Me.Oferta5_Precio_4Label.Location = New System.Drawing.Point(252, 3428)
        Me.Oferta5_Precio_4Label.Name = "Oferta5_Precio_4Label"
        Me.Oferta5_Precio_4Label.Size = New System.Drawing.Size(230, 22)
        Me.Oferta5_Precio_4Label.TabIndex = 519
        '
        'Oferta6_Activa
        '
        Me.Oferta6_Activa.Location = New System.Drawing.Point(492, 3428)
        Me.Oferta6_Activa.Name = "Oferta6_Activa"
        Me.Oferta6_Activa.Size = New System.Drawing.Size(230, 22)
        Me.Oferta6_Activa.TabIndex = 520
        '
        'Oferta6_Cada_x_Uds
        '
        Me.Oferta6_Cada_x_Uds.Location = New System.Drawing.Point(732, 3428)
        Me.Oferta6_Cada_x_Uds.Name = "Oferta6_Cada_x_Uds"
        Me.Oferta6_Cada_x_Uds.Size = New System.Drawing.Size(230, 22)
        Me.Oferta6_Cada_x_Uds.TabIndex = 521
        '
        'Oferta6_Descrip_Regalo
        '
        Me.Oferta6_Descrip_Regalo.Location = New System.Drawing.Point(12, 3456)
        Me.Oferta6_Descrip_Regalo.Name = "Oferta6_Descrip_Regalo"
        Me.Oferta6_Descrip_Regalo.Size = New System.Drawing.Size(230, 22)
        Me.Oferta6_Descrip_Regalo.TabIndex = 522
        '
        'Oferta6_Plu_Regalo
        '
        Me.Oferta6_Plu_Regalo.Location = New System.Drawing.Point(252, 3456)
        Me.Oferta6_Plu_Regalo.Name = "Oferta6_Plu_Regalo"
        Me.Oferta6_Plu_Regalo.Size = New System.Drawing.Size(230, 22)
        Me.Oferta6_Plu_Regalo.TabIndex = 523
        '
        'Oferta6_x_Uds_Regalo
        '
        Me.Oferta6_x_Uds_Regalo.Location = New System.Drawing.Point(492, 3456)
        Me.Oferta6_x_Uds_Regalo.Name = "Oferta6_x_Uds_Regalo"
        Me.Oferta6_x_Uds_Regalo.Size = New System.Drawing.Size(230, 22)
        Me.Oferta6_x_Uds_Regalo.TabIndex = 524
        '
        'Opcion_Impresion_Consumiciones
        '
        Me.Opcion_Impresion_Consumiciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Opcion_Impresion_Consumiciones", True))
        Me.Opcion_Impresion_Consumiciones.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem11, ValueListItem12, ValueListItem13})
        Me.Opcion_Impresion_Consumiciones.Location = New System.Drawing.Point(732, 3456)
        Me.Opcion_Impresion_Consumiciones.Name = "Opcion_Impresion_Consumiciones"
        Me.Opcion_Impresion_Consumiciones.Size = New System.Drawing.Size(230, 22)
        Me.Opcion_Impresion_Consumiciones.TabIndex = 525
        '
        'Opcion_Impresion_Entradas
        '
        Me.Opcion_Impresion_Entradas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Opcion_Impresion_Entradas", True))
        Me.Opcion_Impresion_Entradas.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem14, ValueListItem15, ValueListItem16})
        Me.Opcion_Impresion_Entradas.Location = New System.Drawing.Point(12, 3484)
        Me.Opcion_Impresion_Entradas.Name = "Opcion_Impresion_Entradas"
        Me.Opcion_Impresion_Entradas.Size = New System.Drawing.Size(230, 22)
        Me.Opcion_Impresion_Entradas.TabIndex = 526
        '
        'OrdenLabel
        '
        Me.OrdenLabel.Location = New System.Drawing.Point(252, 3484)
        Me.OrdenLabel.Name = "OrdenLabel"
        Me.OrdenLabel.Size = New System.Drawing.Size(230, 22)
        Me.OrdenLabel.TabIndex = 527
        '
        'PackMto
        '
        Me.PackMto.Location = New System.Drawing.Point(492, 3484)
        Me.PackMto.Name = "PackMto"
        Me.PackMto.Size = New System.Drawing.Size(230, 22)
        Me.PackMto.TabIndex = 528
        '
        'PackMto2
        '
        Me.PackMto2.Location = New System.Drawing.Point(732, 3484)
        Me.PackMto2.Name = "PackMto2"
        Me.PackMto2.Size = New System.Drawing.Size(230, 22)
        Me.PackMto2.TabIndex = 529
        '
        'Pantalla1Label
        '
        Me.Pantalla1Label.Location = New System.Drawing.Point(12, 3512)
        Me.Pantalla1Label.Name = "Pantalla1Label"
        Me.Pantalla1Label.Size = New System.Drawing.Size(230, 22)
        Me.Pantalla1Label.TabIndex = 530
        '
        'Pantalla2Label
        '
        Me.Pantalla2Label.Location = New System.Drawing.Point(252, 3512)
        Me.Pantalla2Label.Name = "Pantalla2Label"
        Me.Pantalla2Label.Size = New System.Drawing.Size(230, 22)
        Me.Pantalla2Label.TabIndex = 531
        '
        'Pantalla3Label
        '
        Me.Pantalla3Label.Location = New System.Drawing.Point(492, 3512)
        Me.Pantalla3Label.Name = "Pantalla3Label"
        Me.Pantalla3Label.Size = New System.Drawing.Size(230, 22)
        Me.Pantalla3Label.TabIndex = 532
        '
        'PantallaOptionSet
        '
        Me.PantallaOptionSet.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem17, ValueListItem18, ValueListItem19, ValueListItem20})
        Me.PantallaOptionSet.Location = New System.Drawing.Point(732, 3512)
        Me.PantallaOptionSet.Name = "PantallaOptionSet"
        Me.PantallaOptionSet.Size = New System.Drawing.Size(230, 22)
        Me.PantallaOptionSet.TabIndex = 533
        '
        'PApoyo_Tactil_SetaBuscar
        '
        Me.PApoyo_Tactil_SetaBuscar.Location = New System.Drawing.Point(12, 3540)
        Me.PApoyo_Tactil_SetaBuscar.Name = "PApoyo_Tactil_SetaBuscar"
        Me.PApoyo_Tactil_SetaBuscar.Size = New System.Drawing.Size(230, 22)
        Me.PApoyo_Tactil_SetaBuscar.TabIndex = 534
        '
        'PApoyo_Tactil_SetaLabelLookup
        '
        Me.PApoyo_Tactil_SetaLabelLookup.Location = New System.Drawing.Point(252, 3540)
        Me.PApoyo_Tactil_SetaLabelLookup.Name = "PApoyo_Tactil_SetaLabelLookup"
        Me.PApoyo_Tactil_SetaLabelLookup.Size = New System.Drawing.Size(230, 22)
        Me.PApoyo_Tactil_SetaLabelLookup.TabIndex = 535
        '
        'PApoyo_Tactil_SetaMantenimiento
        '
        Me.PApoyo_Tactil_SetaMantenimiento.Location = New System.Drawing.Point(492, 3540)
        Me.PApoyo_Tactil_SetaMantenimiento.Name = "PApoyo_Tactil_SetaMantenimiento"
        Me.PApoyo_Tactil_SetaMantenimiento.Size = New System.Drawing.Size(230, 22)
        Me.PApoyo_Tactil_SetaMantenimiento.TabIndex = 536
        '
        'PApoyo_Tactil_SetaMaxiPantalla
        '
        Me.PApoyo_Tactil_SetaMaxiPantalla.Location = New System.Drawing.Point(732, 3540)
        Me.PApoyo_Tactil_SetaMaxiPantalla.Name = "PApoyo_Tactil_SetaMaxiPantalla"
        Me.PApoyo_Tactil_SetaMaxiPantalla.Size = New System.Drawing.Size(230, 22)
        Me.PApoyo_Tactil_SetaMaxiPantalla.TabIndex = 537
        '
        'PedidoLabel
        '
        Me.PedidoLabel.Location = New System.Drawing.Point(12, 3568)
        Me.PedidoLabel.Name = "PedidoLabel"
        Me.PedidoLabel.Size = New System.Drawing.Size(230, 22)
        Me.PedidoLabel.TabIndex = 538
        '
        'Pedir_Relaciones_Publicas
        '
        Me.Pedir_Relaciones_Publicas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Pedir_Relaciones_Publicas", True))
        Me.Pedir_Relaciones_Publicas.Location = New System.Drawing.Point(252, 3568)
        Me.Pedir_Relaciones_Publicas.Name = "Pedir_Relaciones_Publicas"
        Me.Pedir_Relaciones_Publicas.Size = New System.Drawing.Size(230, 22)
        Me.Pedir_Relaciones_Publicas.TabIndex = 539
        '
        'PedirComentarioCombo
        '
        Me.PedirComentarioCombo.Location = New System.Drawing.Point(492, 3568)
        Me.PedirComentarioCombo.Name = "PedirComentarioCombo"
        Me.PedirComentarioCombo.Size = New System.Drawing.Size(230, 22)
        Me.PedirComentarioCombo.TabIndex = 540
        '
        'PedirDatoCheck
        '
        Me.PedirDatoCheck.Location = New System.Drawing.Point(732, 3568)
        Me.PedirDatoCheck.Name = "PedirDatoCheck"
        Me.PedirDatoCheck.Size = New System.Drawing.Size(230, 22)
        Me.PedirDatoCheck.TabIndex = 541
        '
        'Perfil_ComentariosUltraCombo
        '
        Me.Perfil_ComentariosUltraCombo.Location = New System.Drawing.Point(12, 3596)
        Me.Perfil_ComentariosUltraCombo.Name = "Perfil_ComentariosUltraCombo"
        Me.Perfil_ComentariosUltraCombo.Size = New System.Drawing.Size(230, 22)
        Me.Perfil_ComentariosUltraCombo.TabIndex = 542
        '
        'Perfil_SuplementosUltraCombo
        '
        Me.Perfil_SuplementosUltraCombo.Location = New System.Drawing.Point(252, 3596)
        Me.Perfil_SuplementosUltraCombo.Name = "Perfil_SuplementosUltraCombo"
        Me.Perfil_SuplementosUltraCombo.Size = New System.Drawing.Size(230, 22)
        Me.Perfil_SuplementosUltraCombo.TabIndex = 543
        '
        'PerfilComentarios_Jalsavelnda
        '
        Me.PerfilComentarios_Jalsavelnda.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PerfilComentarios_Jalsavelnda", True))
        Me.PerfilComentarios_Jalsavelnda.Location = New System.Drawing.Point(492, 3596)
        Me.PerfilComentarios_Jalsavelnda.Name = "PerfilComentarios_Jalsavelnda"
        Me.PerfilComentarios_Jalsavelnda.Size = New System.Drawing.Size(230, 22)
        Me.PerfilComentarios_Jalsavelnda.TabIndex = 544
        '
        'PerfilComentarios_SyleNex
        '
        Me.PerfilComentarios_SyleNex.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PerfilComentarios_SyleNex", True))
        Me.PerfilComentarios_SyleNex.Location = New System.Drawing.Point(732, 3596)
        Me.PerfilComentarios_SyleNex.Name = "PerfilComentarios_SyleNex"
        Me.PerfilComentarios_SyleNex.Size = New System.Drawing.Size(230, 22)
        Me.PerfilComentarios_SyleNex.TabIndex = 545
        '
        'PerfilSuplementosMto
        '
        Me.PerfilSuplementosMto.Location = New System.Drawing.Point(12, 3624)
        Me.PerfilSuplementosMto.Name = "PerfilSuplementosMto"
        Me.PerfilSuplementosMto.Size = New System.Drawing.Size(230, 22)
        Me.PerfilSuplementosMto.TabIndex = 546
        '
        'PerfilSuplementos_Jalsavelnda
        '
        Me.PerfilSuplementos_Jalsavelnda.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PerfilSuplementos_Jalsavelnda", True))
        Me.PerfilSuplementos_Jalsavelnda.Location = New System.Drawing.Point(252, 3624)
        Me.PerfilSuplementos_Jalsavelnda.Name = "PerfilSuplementos_Jalsavelnda"
        Me.PerfilSuplementos_Jalsavelnda.Size = New System.Drawing.Size(230, 22)
        Me.PerfilSuplementos_Jalsavelnda.TabIndex = 547
        '
        'PerfilSuplementosMtoAc
        '
        Me.PerfilSuplementosMtoAc.Location = New System.Drawing.Point(492, 3624)
        Me.PerfilSuplementosMtoAc.Name = "PerfilSuplementosMtoAc"
        Me.PerfilSuplementosMtoAc.Size = New System.Drawing.Size(230, 22)
        Me.PerfilSuplementosMtoAc.TabIndex = 548
        '
        'PesoLabel
        '
        Me.PesoLabel.Location = New System.Drawing.Point(732, 3624)
        Me.PesoLabel.Name = "PesoLabel"
        Me.PesoLabel.Size = New System.Drawing.Size(230, 22)
        Me.PesoLabel.TabIndex = 549
        '
        'PLU_Descontar_Proporcion_2UltraMaskedEdit
        '
        Me.PLU_Descontar_Proporcion_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PLU_Descontar_Proporcion_2", True))
        Me.PLU_Descontar_Proporcion_2UltraMaskedEdit.Location = New System.Drawing.Point(12, 3652)
        Me.PLU_Descontar_Proporcion_2UltraMaskedEdit.Name = "PLU_Descontar_Proporcion_2UltraMaskedEdit"
        Me.PLU_Descontar_Proporcion_2UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PLU_Descontar_Proporcion_2UltraMaskedEdit.TabIndex = 550
        '
        'PLU_Descontar_Proporcion_3UltraMaskedEdit
        '
        Me.PLU_Descontar_Proporcion_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PLU_Descontar_Proporcion_3", True))
        Me.PLU_Descontar_Proporcion_3UltraMaskedEdit.Location = New System.Drawing.Point(252, 3652)
        Me.PLU_Descontar_Proporcion_3UltraMaskedEdit.Name = "PLU_Descontar_Proporcion_3UltraMaskedEdit"
        Me.PLU_Descontar_Proporcion_3UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PLU_Descontar_Proporcion_3UltraMaskedEdit.TabIndex = 551
        '
        'PLU_Descontar_Proporcion_4UltraMaskedEdit
        '
        Me.PLU_Descontar_Proporcion_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PLU_Descontar_Proporcion_4", True))
        Me.PLU_Descontar_Proporcion_4UltraMaskedEdit.Location = New System.Drawing.Point(492, 3652)
        Me.PLU_Descontar_Proporcion_4UltraMaskedEdit.Name = "PLU_Descontar_Proporcion_4UltraMaskedEdit"
        Me.PLU_Descontar_Proporcion_4UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PLU_Descontar_Proporcion_4UltraMaskedEdit.TabIndex = 552
        '
        'PLU_Descontar_Proporcion_5UltraMaskedEdit
        '
        Me.PLU_Descontar_Proporcion_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PLU_Descontar_Proporcion_5", True))
        Me.PLU_Descontar_Proporcion_5UltraMaskedEdit.Location = New System.Drawing.Point(732, 3652)
        Me.PLU_Descontar_Proporcion_5UltraMaskedEdit.Name = "PLU_Descontar_Proporcion_5UltraMaskedEdit"
        Me.PLU_Descontar_Proporcion_5UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PLU_Descontar_Proporcion_5UltraMaskedEdit.TabIndex = 553
        '
        'PLU_Descontar_Proporcion_6UltraMaskedEdit
        '
        Me.PLU_Descontar_Proporcion_6UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PLU_Descontar_Proporcion_6", True))
        Me.PLU_Descontar_Proporcion_6UltraMaskedEdit.Location = New System.Drawing.Point(12, 3680)
        Me.PLU_Descontar_Proporcion_6UltraMaskedEdit.Name = "PLU_Descontar_Proporcion_6UltraMaskedEdit"
        Me.PLU_Descontar_Proporcion_6UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PLU_Descontar_Proporcion_6UltraMaskedEdit.TabIndex = 554
        '
        'PLU_Descontar_Proporcion_7UltraMaskedEdit
        '
        Me.PLU_Descontar_Proporcion_7UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PLU_Descontar_Proporcion_7", True))
        Me.PLU_Descontar_Proporcion_7UltraMaskedEdit.Location = New System.Drawing.Point(252, 3680)
        Me.PLU_Descontar_Proporcion_7UltraMaskedEdit.Name = "PLU_Descontar_Proporcion_7UltraMaskedEdit"
        Me.PLU_Descontar_Proporcion_7UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PLU_Descontar_Proporcion_7UltraMaskedEdit.TabIndex = 555
        '
        'PLU_Descontar_Proporcion_8UltraMaskedEdit
        '
        Me.PLU_Descontar_Proporcion_8UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PLU_Descontar_Proporcion_8", True))
        Me.PLU_Descontar_Proporcion_8UltraMaskedEdit.Location = New System.Drawing.Point(492, 3680)
        Me.PLU_Descontar_Proporcion_8UltraMaskedEdit.Name = "PLU_Descontar_Proporcion_8UltraMaskedEdit"
        Me.PLU_Descontar_Proporcion_8UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PLU_Descontar_Proporcion_8UltraMaskedEdit.TabIndex = 556
        '
        'PLU_Descontar_Proporcion_9UltraMaskedEdit
        '
        Me.PLU_Descontar_Proporcion_9UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PLU_Descontar_Proporcion_9", True))
        Me.PLU_Descontar_Proporcion_9UltraMaskedEdit.Location = New System.Drawing.Point(732, 3680)
        Me.PLU_Descontar_Proporcion_9UltraMaskedEdit.Name = "PLU_Descontar_Proporcion_9UltraMaskedEdit"
        Me.PLU_Descontar_Proporcion_9UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PLU_Descontar_Proporcion_9UltraMaskedEdit.TabIndex = 557
        '
        'PMCLabel
        '
        Me.PMCLabel.Location = New System.Drawing.Point(12, 3708)
        Me.PMCLabel.Name = "PMCLabel"
        Me.PMCLabel.Size = New System.Drawing.Size(230, 22)
        Me.PMCLabel.TabIndex = 558
        '
        'Por_Comision1
        '
        Me.Por_Comision1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Por_Comision1", True))
        Me.Por_Comision1.Location = New System.Drawing.Point(252, 3708)
        Me.Por_Comision1.Name = "Por_Comision1"
        Me.Por_Comision1.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision1.TabIndex = 559
        '
        'Por_Comision1Label
        '
        Me.Por_Comision1Label.Location = New System.Drawing.Point(492, 3708)
        Me.Por_Comision1Label.Name = "Por_Comision1Label"
        Me.Por_Comision1Label.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision1Label.TabIndex = 560
        '
        'Por_Comision1Label1
        '
        Me.Por_Comision1Label1.Location = New System.Drawing.Point(732, 3708)
        Me.Por_Comision1Label1.Name = "Por_Comision1Label1"
        Me.Por_Comision1Label1.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision1Label1.TabIndex = 561
        '
        'Por_Comision1UltraMaskedEdit
        '
        Me.Por_Comision1UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Por_Comision1", True))
        Me.Por_Comision1UltraMaskedEdit.Location = New System.Drawing.Point(12, 3736)
        Me.Por_Comision1UltraMaskedEdit.Name = "Por_Comision1UltraMaskedEdit"
        Me.Por_Comision1UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision1UltraMaskedEdit.TabIndex = 562
        '
        'Por_Comision2
        '
        Me.Por_Comision2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Por_Comision2", True))
        Me.Por_Comision2.Location = New System.Drawing.Point(252, 3736)
        Me.Por_Comision2.Name = "Por_Comision2"
        Me.Por_Comision2.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision2.TabIndex = 563
        '
        'Por_Comision2Label
        '
        Me.Por_Comision2Label.Location = New System.Drawing.Point(492, 3736)
        Me.Por_Comision2Label.Name = "Por_Comision2Label"
        Me.Por_Comision2Label.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision2Label.TabIndex = 564
        '
        'Por_Comision2Label1
        '
        Me.Por_Comision2Label1.Location = New System.Drawing.Point(732, 3736)
        Me.Por_Comision2Label1.Name = "Por_Comision2Label1"
        Me.Por_Comision2Label1.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision2Label1.TabIndex = 565
        '
        'Por_Comision2UltraMaskedEdit
        '
        Me.Por_Comision2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Por_Comision2", True))
        Me.Por_Comision2UltraMaskedEdit.Location = New System.Drawing.Point(12, 3764)
        Me.Por_Comision2UltraMaskedEdit.Name = "Por_Comision2UltraMaskedEdit"
        Me.Por_Comision2UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision2UltraMaskedEdit.TabIndex = 566
        '
        'Por_Comision3
        '
        Me.Por_Comision3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Por_Comision3", True))
        Me.Por_Comision3.Location = New System.Drawing.Point(252, 3764)
        Me.Por_Comision3.Name = "Por_Comision3"
        Me.Por_Comision3.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision3.TabIndex = 567
        '
        'Por_Comision3Label
        '
        Me.Por_Comision3Label.Location = New System.Drawing.Point(492, 3764)
        Me.Por_Comision3Label.Name = "Por_Comision3Label"
        Me.Por_Comision3Label.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision3Label.TabIndex = 568
        '
        'Por_Comision3Label1
        '
        Me.Por_Comision3Label1.Location = New System.Drawing.Point(732, 3764)
        Me.Por_Comision3Label1.Name = "Por_Comision3Label1"
        Me.Por_Comision3Label1.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision3Label1.TabIndex = 569
        '
        'Por_Comision3UltraMaskedEdit
        '
        Me.Por_Comision3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Por_Comision3", True))
        Me.Por_Comision3UltraMaskedEdit.Location = New System.Drawing.Point(12, 3792)
        Me.Por_Comision3UltraMaskedEdit.Name = "Por_Comision3UltraMaskedEdit"
        Me.Por_Comision3UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision3UltraMaskedEdit.TabIndex = 570
        '
        'Por_Comision4
        '
        Me.Por_Comision4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Por_Comision4", True))
        Me.Por_Comision4.Location = New System.Drawing.Point(252, 3792)
        Me.Por_Comision4.Name = "Por_Comision4"
        Me.Por_Comision4.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision4.TabIndex = 571
        '
        'Por_Comision4Label
        '
        Me.Por_Comision4Label.Location = New System.Drawing.Point(492, 3792)
        Me.Por_Comision4Label.Name = "Por_Comision4Label"
        Me.Por_Comision4Label.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision4Label.TabIndex = 572
        '
        'Por_Comision4Label1
        '
        Me.Por_Comision4Label1.Location = New System.Drawing.Point(732, 3792)
        Me.Por_Comision4Label1.Name = "Por_Comision4Label1"
        Me.Por_Comision4Label1.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision4Label1.TabIndex = 573
        '
        'Por_Comision4UltraMaskedEdit
        '
        Me.Por_Comision4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Por_Comision4", True))
        Me.Por_Comision4UltraMaskedEdit.Location = New System.Drawing.Point(12, 3820)
        Me.Por_Comision4UltraMaskedEdit.Name = "Por_Comision4UltraMaskedEdit"
        Me.Por_Comision4UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision4UltraMaskedEdit.TabIndex = 574
        '
        'Por_Comision5
        '
        Me.Por_Comision5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Por_Comision5", True))
        Me.Por_Comision5.Location = New System.Drawing.Point(252, 3820)
        Me.Por_Comision5.Name = "Por_Comision5"
        Me.Por_Comision5.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision5.TabIndex = 575
        '
        'Por_Comision5Label
        '
        Me.Por_Comision5Label.Location = New System.Drawing.Point(492, 3820)
        Me.Por_Comision5Label.Name = "Por_Comision5Label"
        Me.Por_Comision5Label.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision5Label.TabIndex = 576
        '
        'Por_Comision5Label1
        '
        Me.Por_Comision5Label1.Location = New System.Drawing.Point(732, 3820)
        Me.Por_Comision5Label1.Name = "Por_Comision5Label1"
        Me.Por_Comision5Label1.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision5Label1.TabIndex = 577
        '
        'Por_Comision5UltraMaskedEdit
        '
        Me.Por_Comision5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Por_Comision5", True))
        Me.Por_Comision5UltraMaskedEdit.Location = New System.Drawing.Point(12, 3848)
        Me.Por_Comision5UltraMaskedEdit.Name = "Por_Comision5UltraMaskedEdit"
        Me.Por_Comision5UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Por_Comision5UltraMaskedEdit.TabIndex = 578
        '
        'Por_Increm_Precio_1Label
        '
        Me.Por_Increm_Precio_1Label.Location = New System.Drawing.Point(252, 3848)
        Me.Por_Increm_Precio_1Label.Name = "Por_Increm_Precio_1Label"
        Me.Por_Increm_Precio_1Label.Size = New System.Drawing.Size(230, 22)
        Me.Por_Increm_Precio_1Label.TabIndex = 579
        '
        'Por_Increm_Precio_2Label
        '
        Me.Por_Increm_Precio_2Label.Location = New System.Drawing.Point(492, 3848)
        Me.Por_Increm_Precio_2Label.Name = "Por_Increm_Precio_2Label"
        Me.Por_Increm_Precio_2Label.Size = New System.Drawing.Size(230, 22)
        Me.Por_Increm_Precio_2Label.TabIndex = 580
        '
        'Por_Increm_Precio_3Label
        '
        Me.Por_Increm_Precio_3Label.Location = New System.Drawing.Point(732, 3848)
        Me.Por_Increm_Precio_3Label.Name = "Por_Increm_Precio_3Label"
        Me.Por_Increm_Precio_3Label.Size = New System.Drawing.Size(230, 22)
        Me.Por_Increm_Precio_3Label.TabIndex = 581
        '
        'Por_Increm_Precio_4Label
        '
        Me.Por_Increm_Precio_4Label.Location = New System.Drawing.Point(12, 3876)
        Me.Por_Increm_Precio_4Label.Name = "Por_Increm_Precio_4Label"
        Me.Por_Increm_Precio_4Label.Size = New System.Drawing.Size(230, 22)
        Me.Por_Increm_Precio_4Label.TabIndex = 582
        '
        'Por_Increm_Precio_5Label
        '
        Me.Por_Increm_Precio_5Label.Location = New System.Drawing.Point(252, 3876)
        Me.Por_Increm_Precio_5Label.Name = "Por_Increm_Precio_5Label"
        Me.Por_Increm_Precio_5Label.Size = New System.Drawing.Size(230, 22)
        Me.Por_Increm_Precio_5Label.TabIndex = 583
        '
        'Precio_Modificable
        '
        Me.Precio_Modificable.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Precio_Modificable", True))
        Me.Precio_Modificable.Location = New System.Drawing.Point(492, 3876)
        Me.Precio_Modificable.Name = "Precio_Modificable"
        Me.Precio_Modificable.Size = New System.Drawing.Size(230, 22)
        Me.Precio_Modificable.TabIndex = 584
        '
        'Precio_ModificableTellaNoEditorCheck
        '
        Me.Precio_ModificableTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Precio_Modificable", True))
        Me.Precio_ModificableTellaNoEditorCheck.Location = New System.Drawing.Point(732, 3876)
        Me.Precio_ModificableTellaNoEditorCheck.Name = "Precio_ModificableTellaNoEditorCheck"
        Me.Precio_ModificableTellaNoEditorCheck.Size = New System.Drawing.Size(230, 22)
        Me.Precio_ModificableTellaNoEditorCheck.TabIndex = 585
        '
        'Precio_Rebajas_1
        '
        Me.Precio_Rebajas_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Precio_Rebajas_1", True))
        Me.Precio_Rebajas_1.Location = New System.Drawing.Point(12, 3904)
        Me.Precio_Rebajas_1.Name = "Precio_Rebajas_1"
        Me.Precio_Rebajas_1.Size = New System.Drawing.Size(230, 22)
        Me.Precio_Rebajas_1.TabIndex = 586
        '
        'Precio_Rebajas_1Label
        '
        Me.Precio_Rebajas_1Label.Location = New System.Drawing.Point(252, 3904)
        Me.Precio_Rebajas_1Label.Name = "Precio_Rebajas_1Label"
        Me.Precio_Rebajas_1Label.Size = New System.Drawing.Size(230, 22)
        Me.Precio_Rebajas_1Label.TabIndex = 587
        '
        'Precio_Rebajas_2
        '
        Me.Precio_Rebajas_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Precio_Rebajas_2", True))
        Me.Precio_Rebajas_2.Location = New System.Drawing.Point(492, 3904)
        Me.Precio_Rebajas_2.Name = "Precio_Rebajas_2"
        Me.Precio_Rebajas_2.Size = New System.Drawing.Size(230, 22)
        Me.Precio_Rebajas_2.TabIndex = 588
        '
        'Precio_Rebajas_2Label
        '
        Me.Precio_Rebajas_2Label.Location = New System.Drawing.Point(732, 3904)
        Me.Precio_Rebajas_2Label.Name = "Precio_Rebajas_2Label"
        Me.Precio_Rebajas_2Label.Size = New System.Drawing.Size(230, 22)
        Me.Precio_Rebajas_2Label.TabIndex = 589
        '
        'Precio_Rebajas_3
        '
        Me.Precio_Rebajas_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Precio_Rebajas_3", True))
        Me.Precio_Rebajas_3.Location = New System.Drawing.Point(12, 3932)
        Me.Precio_Rebajas_3.Name = "Precio_Rebajas_3"
        Me.Precio_Rebajas_3.Size = New System.Drawing.Size(230, 22)
        Me.Precio_Rebajas_3.TabIndex = 590
        '
        'Precio_Rebajas_3Label
        '
        Me.Precio_Rebajas_3Label.Location = New System.Drawing.Point(252, 3932)
        Me.Precio_Rebajas_3Label.Name = "Precio_Rebajas_3Label"
        Me.Precio_Rebajas_3Label.Size = New System.Drawing.Size(230, 22)
        Me.Precio_Rebajas_3Label.TabIndex = 591
        '
        'Precio_Ud_SuperiorUltraMaskedEdit
        '
        Me.Precio_Ud_SuperiorUltraMaskedEdit.Location = New System.Drawing.Point(492, 3932)
        Me.Precio_Ud_SuperiorUltraMaskedEdit.Name = "Precio_Ud_SuperiorUltraMaskedEdit"
        Me.Precio_Ud_SuperiorUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Precio_Ud_SuperiorUltraMaskedEdit.TabIndex = 592
        '
        'Precio_Venta_Ud_SuperiorLabel
        '
        Me.Precio_Venta_Ud_SuperiorLabel.Location = New System.Drawing.Point(732, 3932)
        Me.Precio_Venta_Ud_SuperiorLabel.Name = "Precio_Venta_Ud_SuperiorLabel"
        Me.Precio_Venta_Ud_SuperiorLabel.Size = New System.Drawing.Size(230, 22)
        Me.Precio_Venta_Ud_SuperiorLabel.TabIndex = 593
        '
        'PrecioTarifa1Label
        '
        Me.PrecioTarifa1Label.Location = New System.Drawing.Point(12, 3960)
        Me.PrecioTarifa1Label.Name = "PrecioTarifa1Label"
        Me.PrecioTarifa1Label.Size = New System.Drawing.Size(230, 22)
        Me.PrecioTarifa1Label.TabIndex = 594
        '
        'PrecioTarifa10Label
        '
        Me.PrecioTarifa10Label.Location = New System.Drawing.Point(252, 3960)
        Me.PrecioTarifa10Label.Name = "PrecioTarifa10Label"
        Me.PrecioTarifa10Label.Size = New System.Drawing.Size(230, 22)
        Me.PrecioTarifa10Label.TabIndex = 595
        '
        'PrecioTarifa11Label
        '
        Me.PrecioTarifa11Label.Location = New System.Drawing.Point(492, 3960)
        Me.PrecioTarifa11Label.Name = "PrecioTarifa11Label"
        Me.PrecioTarifa11Label.Size = New System.Drawing.Size(230, 22)
        Me.PrecioTarifa11Label.TabIndex = 596
        '
        'PrecioTarifa12Label
        '
        Me.PrecioTarifa12Label.Location = New System.Drawing.Point(732, 3960)
        Me.PrecioTarifa12Label.Name = "PrecioTarifa12Label"
        Me.PrecioTarifa12Label.Size = New System.Drawing.Size(230, 22)
        Me.PrecioTarifa12Label.TabIndex = 597
        '
        'PrecioTarifa2Label
        '
        Me.PrecioTarifa2Label.Location = New System.Drawing.Point(12, 3988)
        Me.PrecioTarifa2Label.Name = "PrecioTarifa2Label"
        Me.PrecioTarifa2Label.Size = New System.Drawing.Size(230, 22)
        Me.PrecioTarifa2Label.TabIndex = 598
        '
        'PrecioTarifa3Label
        '
        Me.PrecioTarifa3Label.Location = New System.Drawing.Point(252, 3988)
        Me.PrecioTarifa3Label.Name = "PrecioTarifa3Label"
        Me.PrecioTarifa3Label.Size = New System.Drawing.Size(230, 22)
        Me.PrecioTarifa3Label.TabIndex = 599
        '
        'PrecioTarifa4Label
        '
        Me.PrecioTarifa4Label.Location = New System.Drawing.Point(492, 3988)
        Me.PrecioTarifa4Label.Name = "PrecioTarifa4Label"
        Me.PrecioTarifa4Label.Size = New System.Drawing.Size(230, 22)
        Me.PrecioTarifa4Label.TabIndex = 600
        '
        'PrecioTarifa5Label
        '
        Me.PrecioTarifa5Label.Location = New System.Drawing.Point(732, 3988)
        Me.PrecioTarifa5Label.Name = "PrecioTarifa5Label"
        Me.PrecioTarifa5Label.Size = New System.Drawing.Size(230, 22)
        Me.PrecioTarifa5Label.TabIndex = 601
        '
        'PrecioTarifa6Label
        '
        Me.PrecioTarifa6Label.Location = New System.Drawing.Point(12, 4016)
        Me.PrecioTarifa6Label.Name = "PrecioTarifa6Label"
        Me.PrecioTarifa6Label.Size = New System.Drawing.Size(230, 22)
        Me.PrecioTarifa6Label.TabIndex = 602
        '
        'PrecioTarifa7Label
        '
        Me.PrecioTarifa7Label.Location = New System.Drawing.Point(252, 4016)
        Me.PrecioTarifa7Label.Name = "PrecioTarifa7Label"
        Me.PrecioTarifa7Label.Size = New System.Drawing.Size(230, 22)
        Me.PrecioTarifa7Label.TabIndex = 603
        '
        'PrecioTarifa8Label
        '
        Me.PrecioTarifa8Label.Location = New System.Drawing.Point(492, 4016)
        Me.PrecioTarifa8Label.Name = "PrecioTarifa8Label"
        Me.PrecioTarifa8Label.Size = New System.Drawing.Size(230, 22)
        Me.PrecioTarifa8Label.TabIndex = 604
        '
        'PrecioTarifa9Label
        '
        Me.PrecioTarifa9Label.Location = New System.Drawing.Point(732, 4016)
        Me.PrecioTarifa9Label.Name = "PrecioTarifa9Label"
        Me.PrecioTarifa9Label.Size = New System.Drawing.Size(230, 22)
        Me.PrecioTarifa9Label.TabIndex = 605
        '
        'Prefijo_Texto_Oferta
        '
        Me.Prefijo_Texto_Oferta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Prefijo_Texto_Oferta", True))
        Me.Prefijo_Texto_Oferta.Location = New System.Drawing.Point(12, 4044)
        Me.Prefijo_Texto_Oferta.Name = "Prefijo_Texto_Oferta"
        Me.Prefijo_Texto_Oferta.Size = New System.Drawing.Size(230, 22)
        Me.Prefijo_Texto_Oferta.TabIndex = 606
        '
        'PriraRex
        '
        Me.PriraRex.Location = New System.Drawing.Point(252, 4044)
        Me.PriraRex.Name = "PriraRex"
        Me.PriraRex.Size = New System.Drawing.Size(230, 22)
        Me.PriraRex.TabIndex = 607
        '
        'Producto_Outlet
        '
        Me.Producto_Outlet.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Producto_Outlet", True))
        Me.Producto_Outlet.Location = New System.Drawing.Point(492, 4044)
        Me.Producto_Outlet.Name = "Producto_Outlet"
        Me.Producto_Outlet.Size = New System.Drawing.Size(230, 22)
        Me.Producto_Outlet.TabIndex = 608
        '
        'Producto_Servicio
        '
        Me.Producto_Servicio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Producto_Servicio", True))
        Me.Producto_Servicio.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem21, ValueListItem22, ValueListItem23, ValueListItem24})
        Me.Producto_Servicio.Location = New System.Drawing.Point(732, 4044)
        Me.Producto_Servicio.Name = "Producto_Servicio"
        Me.Producto_Servicio.Size = New System.Drawing.Size(230, 22)
        Me.Producto_Servicio.TabIndex = 609
        '
        'Producto_Servicio2
        '
        Me.Producto_Servicio2.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem25, ValueListItem26, ValueListItem27, ValueListItem28})
        Me.Producto_Servicio2.Location = New System.Drawing.Point(12, 4072)
        Me.Producto_Servicio2.Name = "Producto_Servicio2"
        Me.Producto_Servicio2.Size = New System.Drawing.Size(230, 22)
        Me.Producto_Servicio2.TabIndex = 610
        '
        'PromocionUltraMaskedEdit
        '
        Me.PromocionUltraMaskedEdit.Location = New System.Drawing.Point(252, 4072)
        Me.PromocionUltraMaskedEdit.Name = "PromocionUltraMaskedEdit"
        Me.PromocionUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PromocionUltraMaskedEdit.TabIndex = 611
        '
        'Proporcion_Ud_SuperiorUltraMaskedEdit
        '
        Me.Proporcion_Ud_SuperiorUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Proporcion_Ud_Superior", True))
        Me.Proporcion_Ud_SuperiorUltraMaskedEdit.Location = New System.Drawing.Point(492, 4072)
        Me.Proporcion_Ud_SuperiorUltraMaskedEdit.Name = "Proporcion_Ud_SuperiorUltraMaskedEdit"
        Me.Proporcion_Ud_SuperiorUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Proporcion_Ud_SuperiorUltraMaskedEdit.TabIndex = 612
        '
        'ProporcionesLabel
        '
        Me.ProporcionesLabel.Location = New System.Drawing.Point(732, 4072)
        Me.ProporcionesLabel.Name = "ProporcionesLabel"
        Me.ProporcionesLabel.Size = New System.Drawing.Size(230, 22)
        Me.ProporcionesLabel.TabIndex = 613
        '
        'ProveedorBuscar
        '
        Me.ProveedorBuscar.Location = New System.Drawing.Point(12, 4100)
        Me.ProveedorBuscar.Name = "ProveedorBuscar"
        Me.ProveedorBuscar.Size = New System.Drawing.Size(230, 22)
        Me.ProveedorBuscar.TabIndex = 614
        '
        'ProveedorLookup
        '
        Me.ProveedorLookup.Location = New System.Drawing.Point(252, 4100)
        Me.ProveedorLookup.Name = "ProveedorLookup"
        Me.ProveedorLookup.Size = New System.Drawing.Size(230, 22)
        Me.ProveedorLookup.TabIndex = 615
        '
        'ProveedorMto
        '
        Me.ProveedorMto.Location = New System.Drawing.Point(492, 4100)
        Me.ProveedorMto.Name = "ProveedorMto"
        Me.ProveedorMto.Size = New System.Drawing.Size(230, 22)
        Me.ProveedorMto.TabIndex = 616
        '
        'Proveedor_HabitualUltraTextEditor
        '
        Me.Proveedor_HabitualUltraTextEditor.Location = New System.Drawing.Point(732, 4100)
        Me.Proveedor_HabitualUltraTextEditor.Name = "Proveedor_HabitualUltraTextEditor"
        Me.Proveedor_HabitualUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Proveedor_HabitualUltraTextEditor.TabIndex = 617
        '
        'PuntosLabel
        '
        Me.PuntosLabel.Location = New System.Drawing.Point(12, 4128)
        Me.PuntosLabel.Name = "PuntosLabel"
        Me.PuntosLabel.Size = New System.Drawing.Size(230, 22)
        Me.PuntosLabel.TabIndex = 618
        '
        'Puntos1Label
        '
        Me.Puntos1Label.Location = New System.Drawing.Point(252, 4128)
        Me.Puntos1Label.Name = "Puntos1Label"
        Me.Puntos1Label.Size = New System.Drawing.Size(230, 22)
        Me.Puntos1Label.TabIndex = 619
        '
        'Puntos_CanjeUltraMaskedEdit
        '
        Me.Puntos_CanjeUltraMaskedEdit.Location = New System.Drawing.Point(492, 4128)
        Me.Puntos_CanjeUltraMaskedEdit.Name = "Puntos_CanjeUltraMaskedEdit"
        Me.Puntos_CanjeUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Puntos_CanjeUltraMaskedEdit.TabIndex = 620
        '
        'Puntos_ExtraLabel
        '
        Me.Puntos_ExtraLabel.Location = New System.Drawing.Point(732, 4128)
        Me.Puntos_ExtraLabel.Name = "Puntos_ExtraLabel"
        Me.Puntos_ExtraLabel.Size = New System.Drawing.Size(230, 22)
        Me.Puntos_ExtraLabel.TabIndex = 621
        '
        'Puntos_Necesarios_Articulo_RegaloLabel
        '
        Me.Puntos_Necesarios_Articulo_RegaloLabel.Location = New System.Drawing.Point(12, 4156)
        Me.Puntos_Necesarios_Articulo_RegaloLabel.Name = "Puntos_Necesarios_Articulo_RegaloLabel"
        Me.Puntos_Necesarios_Articulo_RegaloLabel.Size = New System.Drawing.Size(230, 22)
        Me.Puntos_Necesarios_Articulo_RegaloLabel.TabIndex = 622
        '
        'Puntos_Regalar_Y_PuntosLabel
        '
        Me.Puntos_Regalar_Y_PuntosLabel.Location = New System.Drawing.Point(252, 4156)
        Me.Puntos_Regalar_Y_PuntosLabel.Name = "Puntos_Regalar_Y_PuntosLabel"
        Me.Puntos_Regalar_Y_PuntosLabel.Size = New System.Drawing.Size(230, 22)
        Me.Puntos_Regalar_Y_PuntosLabel.TabIndex = 623
        '
        'Puntos_Regalar_Y_PuntosUltraMaskedEdit
        '
        Me.Puntos_Regalar_Y_PuntosUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Puntos_Regalar_Y_Puntos", True))
        Me.Puntos_Regalar_Y_PuntosUltraMaskedEdit.Location = New System.Drawing.Point(492, 4156)
        Me.Puntos_Regalar_Y_PuntosUltraMaskedEdit.Name = "Puntos_Regalar_Y_PuntosUltraMaskedEdit"
        Me.Puntos_Regalar_Y_PuntosUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Puntos_Regalar_Y_PuntosUltraMaskedEdit.TabIndex = 624
        '
        'Puntos_RegalarUltraMaskedEdit
        '
        Me.Puntos_RegalarUltraMaskedEdit.Location = New System.Drawing.Point(732, 4156)
        Me.Puntos_RegalarUltraMaskedEdit.Name = "Puntos_RegalarUltraMaskedEdit"
        Me.Puntos_RegalarUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Puntos_RegalarUltraMaskedEdit.TabIndex = 625
        '
        'PuntosRegaloLabel
        '
        Me.PuntosRegaloLabel.Location = New System.Drawing.Point(12, 4184)
        Me.PuntosRegaloLabel.Name = "PuntosRegaloLabel"
        Me.PuntosRegaloLabel.Size = New System.Drawing.Size(230, 22)
        Me.PuntosRegaloLabel.TabIndex = 626
        '
        'PuntoVerde_Importe
        '
        Me.PuntoVerde_Importe.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PuntoVerde_Importe", True))
        Me.PuntoVerde_Importe.Location = New System.Drawing.Point(252, 4184)
        Me.PuntoVerde_Importe.Name = "PuntoVerde_Importe"
        Me.PuntoVerde_Importe.Size = New System.Drawing.Size(230, 22)
        Me.PuntoVerde_Importe.TabIndex = 627
        '
        'PuntoVerde_ImporteLabel
        '
        Me.PuntoVerde_ImporteLabel.Location = New System.Drawing.Point(492, 4184)
        Me.PuntoVerde_ImporteLabel.Name = "PuntoVerde_ImporteLabel"
        Me.PuntoVerde_ImporteLabel.Size = New System.Drawing.Size(230, 22)
        Me.PuntoVerde_ImporteLabel.TabIndex = 628
        '
        'PuntoVerde_Importe2Label
        '
        Me.PuntoVerde_Importe2Label.Location = New System.Drawing.Point(732, 4184)
        Me.PuntoVerde_Importe2Label.Name = "PuntoVerde_Importe2Label"
        Me.PuntoVerde_Importe2Label.Size = New System.Drawing.Size(230, 22)
        Me.PuntoVerde_Importe2Label.TabIndex = 629
        '
        'PuntoVerde_IncluirEnElPrecio
        '
        Me.PuntoVerde_IncluirEnElPrecio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "PuntoVerde_IncluirEnElPrecio", True))
        Me.PuntoVerde_IncluirEnElPrecio.Location = New System.Drawing.Point(12, 4212)
        Me.PuntoVerde_IncluirEnElPrecio.Name = "PuntoVerde_IncluirEnElPrecio"
        Me.PuntoVerde_IncluirEnElPrecio.Size = New System.Drawing.Size(230, 22)
        Me.PuntoVerde_IncluirEnElPrecio.TabIndex = 630
        '
        'PuntoVerde_Por_Importe_Porcentaje
        '
        Me.PuntoVerde_Por_Importe_Porcentaje.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PuntoVerde_Por_Importe_Porcentaje", True))
        Me.PuntoVerde_Por_Importe_Porcentaje.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem29, ValueListItem30})
        Me.PuntoVerde_Por_Importe_Porcentaje.Location = New System.Drawing.Point(252, 4212)
        Me.PuntoVerde_Por_Importe_Porcentaje.Name = "PuntoVerde_Por_Importe_Porcentaje"
        Me.PuntoVerde_Por_Importe_Porcentaje.Size = New System.Drawing.Size(230, 22)
        Me.PuntoVerde_Por_Importe_Porcentaje.TabIndex = 631
        '
        'PuntoVerde_Porcentaje
        '
        Me.PuntoVerde_Porcentaje.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PuntoVerde_Porcentaje", True))
        Me.PuntoVerde_Porcentaje.Location = New System.Drawing.Point(492, 4212)
        Me.PuntoVerde_Porcentaje.Name = "PuntoVerde_Porcentaje"
        Me.PuntoVerde_Porcentaje.Size = New System.Drawing.Size(230, 22)
        Me.PuntoVerde_Porcentaje.TabIndex = 632
        '
        'PVP1Label
        '
        Me.PVP1Label.Location = New System.Drawing.Point(732, 4212)
        Me.PVP1Label.Name = "PVP1Label"
        Me.PVP1Label.Size = New System.Drawing.Size(230, 22)
        Me.PVP1Label.TabIndex = 633
        '
        'PVP1_CombinadoUltraMaskedEdit
        '
        Me.PVP1_CombinadoUltraMaskedEdit.Location = New System.Drawing.Point(12, 4240)
        Me.PVP1_CombinadoUltraMaskedEdit.Name = "PVP1_CombinadoUltraMaskedEdit"
        Me.PVP1_CombinadoUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP1_CombinadoUltraMaskedEdit.TabIndex = 634
        '
        'PVP1_Proporcion_2Label
        '
        Me.PVP1_Proporcion_2Label.Location = New System.Drawing.Point(252, 4240)
        Me.PVP1_Proporcion_2Label.Name = "PVP1_Proporcion_2Label"
        Me.PVP1_Proporcion_2Label.Size = New System.Drawing.Size(230, 22)
        Me.PVP1_Proporcion_2Label.TabIndex = 635
        '
        'PVP1_Proporcion_2UltraMaskedEdit
        '
        Me.PVP1_Proporcion_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_2", True))
        Me.PVP1_Proporcion_2UltraMaskedEdit.Location = New System.Drawing.Point(492, 4240)
        Me.PVP1_Proporcion_2UltraMaskedEdit.Name = "PVP1_Proporcion_2UltraMaskedEdit"
        Me.PVP1_Proporcion_2UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP1_Proporcion_2UltraMaskedEdit.TabIndex = 636
        '
        'PVP1_Proporcion_3UltraMaskedEdit
        '
        Me.PVP1_Proporcion_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_3", True))
        Me.PVP1_Proporcion_3UltraMaskedEdit.Location = New System.Drawing.Point(732, 4240)
        Me.PVP1_Proporcion_3UltraMaskedEdit.Name = "PVP1_Proporcion_3UltraMaskedEdit"
        Me.PVP1_Proporcion_3UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP1_Proporcion_3UltraMaskedEdit.TabIndex = 637
        '
        'PVP1_Proporcion_4UltraMaskedEdit
        '
        Me.PVP1_Proporcion_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_4", True))
        Me.PVP1_Proporcion_4UltraMaskedEdit.Location = New System.Drawing.Point(12, 4268)
        Me.PVP1_Proporcion_4UltraMaskedEdit.Name = "PVP1_Proporcion_4UltraMaskedEdit"
        Me.PVP1_Proporcion_4UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP1_Proporcion_4UltraMaskedEdit.TabIndex = 638
        '
        'PVP1_Proporcion_5UltraMaskedEdit
        '
        Me.PVP1_Proporcion_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_5", True))
        Me.PVP1_Proporcion_5UltraMaskedEdit.Location = New System.Drawing.Point(252, 4268)
        Me.PVP1_Proporcion_5UltraMaskedEdit.Name = "PVP1_Proporcion_5UltraMaskedEdit"
        Me.PVP1_Proporcion_5UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP1_Proporcion_5UltraMaskedEdit.TabIndex = 639
        '
        'PVP1_Proporcion_6UltraMaskedEdit
        '
        Me.PVP1_Proporcion_6UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_6", True))
        Me.PVP1_Proporcion_6UltraMaskedEdit.Location = New System.Drawing.Point(492, 4268)
        Me.PVP1_Proporcion_6UltraMaskedEdit.Name = "PVP1_Proporcion_6UltraMaskedEdit"
        Me.PVP1_Proporcion_6UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP1_Proporcion_6UltraMaskedEdit.TabIndex = 640
        '
        'PVP1_Proporcion_7UltraMaskedEdit
        '
        Me.PVP1_Proporcion_7UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_7", True))
        Me.PVP1_Proporcion_7UltraMaskedEdit.Location = New System.Drawing.Point(732, 4268)
        Me.PVP1_Proporcion_7UltraMaskedEdit.Name = "PVP1_Proporcion_7UltraMaskedEdit"
        Me.PVP1_Proporcion_7UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP1_Proporcion_7UltraMaskedEdit.TabIndex = 641
        '
        'PVP1_Proporcion_8UltraMaskedEdit
        '
        Me.PVP1_Proporcion_8UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_8", True))
        Me.PVP1_Proporcion_8UltraMaskedEdit.Location = New System.Drawing.Point(12, 4296)
        Me.PVP1_Proporcion_8UltraMaskedEdit.Name = "PVP1_Proporcion_8UltraMaskedEdit"
        Me.PVP1_Proporcion_8UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP1_Proporcion_8UltraMaskedEdit.TabIndex = 642
        '
        'PVP1_Proporcion_9UltraMaskedEdit
        '
        Me.PVP1_Proporcion_9UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_9", True))
        Me.PVP1_Proporcion_9UltraMaskedEdit.Location = New System.Drawing.Point(252, 4296)
        Me.PVP1_Proporcion_9UltraMaskedEdit.Name = "PVP1_Proporcion_9UltraMaskedEdit"
        Me.PVP1_Proporcion_9UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP1_Proporcion_9UltraMaskedEdit.TabIndex = 643
        '
        'PVP1_Suplemento_CombinadoUltraMaskedEdit
        '
        Me.PVP1_Suplemento_CombinadoUltraMaskedEdit.Location = New System.Drawing.Point(492, 4296)
        Me.PVP1_Suplemento_CombinadoUltraMaskedEdit.Name = "PVP1_Suplemento_CombinadoUltraMaskedEdit"
        Me.PVP1_Suplemento_CombinadoUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP1_Suplemento_CombinadoUltraMaskedEdit.TabIndex = 644
        '
        'PVP1SinIVAUltraMaskedEditor
        '
        Me.PVP1SinIVAUltraMaskedEditor.Location = New System.Drawing.Point(732, 4296)
        Me.PVP1SinIVAUltraMaskedEditor.Name = "PVP1SinIVAUltraMaskedEditor"
        Me.PVP1SinIVAUltraMaskedEditor.Size = New System.Drawing.Size(230, 22)
        Me.PVP1SinIVAUltraMaskedEditor.TabIndex = 645
        '
        'PVP1UltraMaskedEdit
        '
        Me.PVP1UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1", True))
        Me.PVP1UltraMaskedEdit.Location = New System.Drawing.Point(12, 4324)
        Me.PVP1UltraMaskedEdit.Name = "PVP1UltraMaskedEdit"
        Me.PVP1UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP1UltraMaskedEdit.TabIndex = 646
        '
        'PVP2Label
        '
        Me.PVP2Label.Location = New System.Drawing.Point(252, 4324)
        Me.PVP2Label.Name = "PVP2Label"
        Me.PVP2Label.Size = New System.Drawing.Size(230, 22)
        Me.PVP2Label.TabIndex = 647
        '
        'PVP2_CombinadoUltraMaskedEdit
        '
        Me.PVP2_CombinadoUltraMaskedEdit.Location = New System.Drawing.Point(492, 4324)
        Me.PVP2_CombinadoUltraMaskedEdit.Name = "PVP2_CombinadoUltraMaskedEdit"
        Me.PVP2_CombinadoUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP2_CombinadoUltraMaskedEdit.TabIndex = 648
        '
        'PVP2_Proporcion_2UltraMaskedEdit
        '
        Me.PVP2_Proporcion_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_2", True))
        Me.PVP2_Proporcion_2UltraMaskedEdit.Location = New System.Drawing.Point(732, 4324)
        Me.PVP2_Proporcion_2UltraMaskedEdit.Name = "PVP2_Proporcion_2UltraMaskedEdit"
        Me.PVP2_Proporcion_2UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP2_Proporcion_2UltraMaskedEdit.TabIndex = 649
        '
        'PVP2_Proporcion_3UltraMaskedEdit
        '
        Me.PVP2_Proporcion_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_3", True))
        Me.PVP2_Proporcion_3UltraMaskedEdit.Location = New System.Drawing.Point(12, 4352)
        Me.PVP2_Proporcion_3UltraMaskedEdit.Name = "PVP2_Proporcion_3UltraMaskedEdit"
        Me.PVP2_Proporcion_3UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP2_Proporcion_3UltraMaskedEdit.TabIndex = 650
        '
        'PVP2_Proporcion_4UltraMaskedEdit
        '
        Me.PVP2_Proporcion_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_4", True))
        Me.PVP2_Proporcion_4UltraMaskedEdit.Location = New System.Drawing.Point(252, 4352)
        Me.PVP2_Proporcion_4UltraMaskedEdit.Name = "PVP2_Proporcion_4UltraMaskedEdit"
        Me.PVP2_Proporcion_4UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP2_Proporcion_4UltraMaskedEdit.TabIndex = 651
        '
        'PVP2_Proporcion_5UltraMaskedEdit
        '
        Me.PVP2_Proporcion_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_5", True))
        Me.PVP2_Proporcion_5UltraMaskedEdit.Location = New System.Drawing.Point(492, 4352)
        Me.PVP2_Proporcion_5UltraMaskedEdit.Name = "PVP2_Proporcion_5UltraMaskedEdit"
        Me.PVP2_Proporcion_5UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP2_Proporcion_5UltraMaskedEdit.TabIndex = 652
        '
        'PVP2_Proporcion_6UltraMaskedEdit
        '
        Me.PVP2_Proporcion_6UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_6", True))
        Me.PVP2_Proporcion_6UltraMaskedEdit.Location = New System.Drawing.Point(732, 4352)
        Me.PVP2_Proporcion_6UltraMaskedEdit.Name = "PVP2_Proporcion_6UltraMaskedEdit"
        Me.PVP2_Proporcion_6UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP2_Proporcion_6UltraMaskedEdit.TabIndex = 653
        '
        'PVP2_Proporcion_7UltraMaskedEdit
        '
        Me.PVP2_Proporcion_7UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_7", True))
        Me.PVP2_Proporcion_7UltraMaskedEdit.Location = New System.Drawing.Point(12, 4380)
        Me.PVP2_Proporcion_7UltraMaskedEdit.Name = "PVP2_Proporcion_7UltraMaskedEdit"
        Me.PVP2_Proporcion_7UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP2_Proporcion_7UltraMaskedEdit.TabIndex = 654
        '
        'PVP2_Proporcion_8UltraMaskedEdit
        '
        Me.PVP2_Proporcion_8UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_8", True))
        Me.PVP2_Proporcion_8UltraMaskedEdit.Location = New System.Drawing.Point(252, 4380)
        Me.PVP2_Proporcion_8UltraMaskedEdit.Name = "PVP2_Proporcion_8UltraMaskedEdit"
        Me.PVP2_Proporcion_8UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP2_Proporcion_8UltraMaskedEdit.TabIndex = 655
        '
        'PVP2_Proporcion_9UltraMaskedEdit
        '
        Me.PVP2_Proporcion_9UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_9", True))
        Me.PVP2_Proporcion_9UltraMaskedEdit.Location = New System.Drawing.Point(492, 4380)
        Me.PVP2_Proporcion_9UltraMaskedEdit.Name = "PVP2_Proporcion_9UltraMaskedEdit"
        Me.PVP2_Proporcion_9UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP2_Proporcion_9UltraMaskedEdit.TabIndex = 656
        '
        'PVP2_Suplemento_CombinadoUltraMaskedEdit
        '
        Me.PVP2_Suplemento_CombinadoUltraMaskedEdit.Location = New System.Drawing.Point(732, 4380)
        Me.PVP2_Suplemento_CombinadoUltraMaskedEdit.Name = "PVP2_Suplemento_CombinadoUltraMaskedEdit"
        Me.PVP2_Suplemento_CombinadoUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP2_Suplemento_CombinadoUltraMaskedEdit.TabIndex = 657
        '
        'PVP2UltraMaskedEdit
        '
        Me.PVP2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2", True))
        Me.PVP2UltraMaskedEdit.Location = New System.Drawing.Point(12, 4408)
        Me.PVP2UltraMaskedEdit.Name = "PVP2UltraMaskedEdit"
        Me.PVP2UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP2UltraMaskedEdit.TabIndex = 658
        '
        'PVP3Label
        '
        Me.PVP3Label.Location = New System.Drawing.Point(252, 4408)
        Me.PVP3Label.Name = "PVP3Label"
        Me.PVP3Label.Size = New System.Drawing.Size(230, 22)
        Me.PVP3Label.TabIndex = 659
        '
        'PVP3_CombinadoUltraMaskedEdit
        '
        Me.PVP3_CombinadoUltraMaskedEdit.Location = New System.Drawing.Point(492, 4408)
        Me.PVP3_CombinadoUltraMaskedEdit.Name = "PVP3_CombinadoUltraMaskedEdit"
        Me.PVP3_CombinadoUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP3_CombinadoUltraMaskedEdit.TabIndex = 660
        '
        'PVP3_Proporcion_2UltraMaskedEdit
        '
        Me.PVP3_Proporcion_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_2", True))
        Me.PVP3_Proporcion_2UltraMaskedEdit.Location = New System.Drawing.Point(732, 4408)
        Me.PVP3_Proporcion_2UltraMaskedEdit.Name = "PVP3_Proporcion_2UltraMaskedEdit"
        Me.PVP3_Proporcion_2UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP3_Proporcion_2UltraMaskedEdit.TabIndex = 661
        '
        'PVP3_Proporcion_3UltraMaskedEdit
        '
        Me.PVP3_Proporcion_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_3", True))
        Me.PVP3_Proporcion_3UltraMaskedEdit.Location = New System.Drawing.Point(12, 4436)
        Me.PVP3_Proporcion_3UltraMaskedEdit.Name = "PVP3_Proporcion_3UltraMaskedEdit"
        Me.PVP3_Proporcion_3UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP3_Proporcion_3UltraMaskedEdit.TabIndex = 662
        '
        'PVP3_Proporcion_4UltraMaskedEdit
        '
        Me.PVP3_Proporcion_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_4", True))
        Me.PVP3_Proporcion_4UltraMaskedEdit.Location = New System.Drawing.Point(252, 4436)
        Me.PVP3_Proporcion_4UltraMaskedEdit.Name = "PVP3_Proporcion_4UltraMaskedEdit"
        Me.PVP3_Proporcion_4UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP3_Proporcion_4UltraMaskedEdit.TabIndex = 663
        '
        'PVP3_Proporcion_5UltraMaskedEdit
        '
        Me.PVP3_Proporcion_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_5", True))
        Me.PVP3_Proporcion_5UltraMaskedEdit.Location = New System.Drawing.Point(492, 4436)
        Me.PVP3_Proporcion_5UltraMaskedEdit.Name = "PVP3_Proporcion_5UltraMaskedEdit"
        Me.PVP3_Proporcion_5UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP3_Proporcion_5UltraMaskedEdit.TabIndex = 664
        '
        'PVP3_Proporcion_6UltraMaskedEdit
        '
        Me.PVP3_Proporcion_6UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_6", True))
        Me.PVP3_Proporcion_6UltraMaskedEdit.Location = New System.Drawing.Point(732, 4436)
        Me.PVP3_Proporcion_6UltraMaskedEdit.Name = "PVP3_Proporcion_6UltraMaskedEdit"
        Me.PVP3_Proporcion_6UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP3_Proporcion_6UltraMaskedEdit.TabIndex = 665
        '
        'PVP3_Proporcion_7UltraMaskedEdit
        '
        Me.PVP3_Proporcion_7UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_7", True))
        Me.PVP3_Proporcion_7UltraMaskedEdit.Location = New System.Drawing.Point(12, 4464)
        Me.PVP3_Proporcion_7UltraMaskedEdit.Name = "PVP3_Proporcion_7UltraMaskedEdit"
        Me.PVP3_Proporcion_7UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP3_Proporcion_7UltraMaskedEdit.TabIndex = 666
        '
        'PVP3_Proporcion_8UltraMaskedEdit
        '
        Me.PVP3_Proporcion_8UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_8", True))
        Me.PVP3_Proporcion_8UltraMaskedEdit.Location = New System.Drawing.Point(252, 4464)
        Me.PVP3_Proporcion_8UltraMaskedEdit.Name = "PVP3_Proporcion_8UltraMaskedEdit"
        Me.PVP3_Proporcion_8UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP3_Proporcion_8UltraMaskedEdit.TabIndex = 667
        '
        'PVP3_Proporcion_9UltraMaskedEdit
        '
        Me.PVP3_Proporcion_9UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_9", True))
        Me.PVP3_Proporcion_9UltraMaskedEdit.Location = New System.Drawing.Point(492, 4464)
        Me.PVP3_Proporcion_9UltraMaskedEdit.Name = "PVP3_Proporcion_9UltraMaskedEdit"
        Me.PVP3_Proporcion_9UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP3_Proporcion_9UltraMaskedEdit.TabIndex = 668
        '
        'PVP3_Suplemento_CombinadoUltraMaskedEdit
        '
        Me.PVP3_Suplemento_CombinadoUltraMaskedEdit.Location = New System.Drawing.Point(732, 4464)
        Me.PVP3_Suplemento_CombinadoUltraMaskedEdit.Name = "PVP3_Suplemento_CombinadoUltraMaskedEdit"
        Me.PVP3_Suplemento_CombinadoUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP3_Suplemento_CombinadoUltraMaskedEdit.TabIndex = 669
        '
        'PVP3UltraMaskedEdit
        '
        Me.PVP3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3", True))
        Me.PVP3UltraMaskedEdit.Location = New System.Drawing.Point(12, 4492)
        Me.PVP3UltraMaskedEdit.Name = "PVP3UltraMaskedEdit"
        Me.PVP3UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP3UltraMaskedEdit.TabIndex = 670
        '
        'PVP4Label
        '
        Me.PVP4Label.Location = New System.Drawing.Point(252, 4492)
        Me.PVP4Label.Name = "PVP4Label"
        Me.PVP4Label.Size = New System.Drawing.Size(230, 22)
        Me.PVP4Label.TabIndex = 671
        '
        'PVP4_CombinadoUltraMaskedEdit
        '
        Me.PVP4_CombinadoUltraMaskedEdit.Location = New System.Drawing.Point(492, 4492)
        Me.PVP4_CombinadoUltraMaskedEdit.Name = "PVP4_CombinadoUltraMaskedEdit"
        Me.PVP4_CombinadoUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP4_CombinadoUltraMaskedEdit.TabIndex = 672
        '
        'PVP4_Proporcion_2UltraMaskedEdit
        '
        Me.PVP4_Proporcion_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_2", True))
        Me.PVP4_Proporcion_2UltraMaskedEdit.Location = New System.Drawing.Point(732, 4492)
        Me.PVP4_Proporcion_2UltraMaskedEdit.Name = "PVP4_Proporcion_2UltraMaskedEdit"
        Me.PVP4_Proporcion_2UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP4_Proporcion_2UltraMaskedEdit.TabIndex = 673
        '
        'PVP4_Proporcion_3UltraMaskedEdit
        '
        Me.PVP4_Proporcion_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_3", True))
        Me.PVP4_Proporcion_3UltraMaskedEdit.Location = New System.Drawing.Point(12, 4520)
        Me.PVP4_Proporcion_3UltraMaskedEdit.Name = "PVP4_Proporcion_3UltraMaskedEdit"
        Me.PVP4_Proporcion_3UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP4_Proporcion_3UltraMaskedEdit.TabIndex = 674
        '
        'PVP4_Proporcion_4UltraMaskedEdit
        '
        Me.PVP4_Proporcion_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_4", True))
        Me.PVP4_Proporcion_4UltraMaskedEdit.Location = New System.Drawing.Point(252, 4520)
        Me.PVP4_Proporcion_4UltraMaskedEdit.Name = "PVP4_Proporcion_4UltraMaskedEdit"
        Me.PVP4_Proporcion_4UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP4_Proporcion_4UltraMaskedEdit.TabIndex = 675
        '
        'PVP4_Proporcion_5UltraMaskedEdit
        '
        Me.PVP4_Proporcion_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_5", True))
        Me.PVP4_Proporcion_5UltraMaskedEdit.Location = New System.Drawing.Point(492, 4520)
        Me.PVP4_Proporcion_5UltraMaskedEdit.Name = "PVP4_Proporcion_5UltraMaskedEdit"
        Me.PVP4_Proporcion_5UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP4_Proporcion_5UltraMaskedEdit.TabIndex = 676
        '
        'PVP4_Proporcion_6UltraMaskedEdit
        '
        Me.PVP4_Proporcion_6UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_6", True))
        Me.PVP4_Proporcion_6UltraMaskedEdit.Location = New System.Drawing.Point(732, 4520)
        Me.PVP4_Proporcion_6UltraMaskedEdit.Name = "PVP4_Proporcion_6UltraMaskedEdit"
        Me.PVP4_Proporcion_6UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP4_Proporcion_6UltraMaskedEdit.TabIndex = 677
        '
        'PVP4_Proporcion_7UltraMaskedEdit
        '
        Me.PVP4_Proporcion_7UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_7", True))
        Me.PVP4_Proporcion_7UltraMaskedEdit.Location = New System.Drawing.Point(12, 4548)
        Me.PVP4_Proporcion_7UltraMaskedEdit.Name = "PVP4_Proporcion_7UltraMaskedEdit"
        Me.PVP4_Proporcion_7UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP4_Proporcion_7UltraMaskedEdit.TabIndex = 678
        '
        'PVP4_Proporcion_8UltraMaskedEdit
        '
        Me.PVP4_Proporcion_8UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_8", True))
        Me.PVP4_Proporcion_8UltraMaskedEdit.Location = New System.Drawing.Point(252, 4548)
        Me.PVP4_Proporcion_8UltraMaskedEdit.Name = "PVP4_Proporcion_8UltraMaskedEdit"
        Me.PVP4_Proporcion_8UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP4_Proporcion_8UltraMaskedEdit.TabIndex = 679
        '
        'PVP4_Proporcion_9UltraMaskedEdit
        '
        Me.PVP4_Proporcion_9UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_9", True))
        Me.PVP4_Proporcion_9UltraMaskedEdit.Location = New System.Drawing.Point(492, 4548)
        Me.PVP4_Proporcion_9UltraMaskedEdit.Name = "PVP4_Proporcion_9UltraMaskedEdit"
        Me.PVP4_Proporcion_9UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP4_Proporcion_9UltraMaskedEdit.TabIndex = 680
        '
        'PVP4_Suplemento_CombinadoUltraMaskedEdit
        '
        Me.PVP4_Suplemento_CombinadoUltraMaskedEdit.Location = New System.Drawing.Point(732, 4548)
        Me.PVP4_Suplemento_CombinadoUltraMaskedEdit.Name = "PVP4_Suplemento_CombinadoUltraMaskedEdit"
        Me.PVP4_Suplemento_CombinadoUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP4_Suplemento_CombinadoUltraMaskedEdit.TabIndex = 681
        '
        'PVP4UltraMaskedEdit
        '
        Me.PVP4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4", True))
        Me.PVP4UltraMaskedEdit.Location = New System.Drawing.Point(12, 4576)
        Me.PVP4UltraMaskedEdit.Name = "PVP4UltraMaskedEdit"
        Me.PVP4UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP4UltraMaskedEdit.TabIndex = 682
        '
        'PVP5Label
        '
        Me.PVP5Label.Location = New System.Drawing.Point(252, 4576)
        Me.PVP5Label.Name = "PVP5Label"
        Me.PVP5Label.Size = New System.Drawing.Size(230, 22)
        Me.PVP5Label.TabIndex = 683
        '
        'PVP5_CombinadoUltraMaskedEdit
        '
        Me.PVP5_CombinadoUltraMaskedEdit.Location = New System.Drawing.Point(492, 4576)
        Me.PVP5_CombinadoUltraMaskedEdit.Name = "PVP5_CombinadoUltraMaskedEdit"
        Me.PVP5_CombinadoUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP5_CombinadoUltraMaskedEdit.TabIndex = 684
        '
        'PVP5_Proporcion_2UltraMaskedEdit
        '
        Me.PVP5_Proporcion_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_2", True))
        Me.PVP5_Proporcion_2UltraMaskedEdit.Location = New System.Drawing.Point(732, 4576)
        Me.PVP5_Proporcion_2UltraMaskedEdit.Name = "PVP5_Proporcion_2UltraMaskedEdit"
        Me.PVP5_Proporcion_2UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP5_Proporcion_2UltraMaskedEdit.TabIndex = 685
        '
        'PVP5_Proporcion_3UltraMaskedEdit
        '
        Me.PVP5_Proporcion_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_3", True))
        Me.PVP5_Proporcion_3UltraMaskedEdit.Location = New System.Drawing.Point(12, 4604)
        Me.PVP5_Proporcion_3UltraMaskedEdit.Name = "PVP5_Proporcion_3UltraMaskedEdit"
        Me.PVP5_Proporcion_3UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP5_Proporcion_3UltraMaskedEdit.TabIndex = 686
        '
        'PVP5_Proporcion_4UltraMaskedEdit
        '
        Me.PVP5_Proporcion_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_4", True))
        Me.PVP5_Proporcion_4UltraMaskedEdit.Location = New System.Drawing.Point(252, 4604)
        Me.PVP5_Proporcion_4UltraMaskedEdit.Name = "PVP5_Proporcion_4UltraMaskedEdit"
        Me.PVP5_Proporcion_4UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP5_Proporcion_4UltraMaskedEdit.TabIndex = 687
        '
        'PVP5_Proporcion_5UltraMaskedEdit
        '
        Me.PVP5_Proporcion_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_5", True))
        Me.PVP5_Proporcion_5UltraMaskedEdit.Location = New System.Drawing.Point(492, 4604)
        Me.PVP5_Proporcion_5UltraMaskedEdit.Name = "PVP5_Proporcion_5UltraMaskedEdit"
        Me.PVP5_Proporcion_5UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP5_Proporcion_5UltraMaskedEdit.TabIndex = 688
        '
        'PVP5_Proporcion_6UltraMaskedEdit
        '
        Me.PVP5_Proporcion_6UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_6", True))
        Me.PVP5_Proporcion_6UltraMaskedEdit.Location = New System.Drawing.Point(732, 4604)
        Me.PVP5_Proporcion_6UltraMaskedEdit.Name = "PVP5_Proporcion_6UltraMaskedEdit"
        Me.PVP5_Proporcion_6UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP5_Proporcion_6UltraMaskedEdit.TabIndex = 689
        '
        'PVP5_Proporcion_7UltraMaskedEdit
        '
        Me.PVP5_Proporcion_7UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_7", True))
        Me.PVP5_Proporcion_7UltraMaskedEdit.Location = New System.Drawing.Point(12, 4632)
        Me.PVP5_Proporcion_7UltraMaskedEdit.Name = "PVP5_Proporcion_7UltraMaskedEdit"
        Me.PVP5_Proporcion_7UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP5_Proporcion_7UltraMaskedEdit.TabIndex = 690
        '
        'PVP5_Proporcion_8UltraMaskedEdit
        '
        Me.PVP5_Proporcion_8UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_8", True))
        Me.PVP5_Proporcion_8UltraMaskedEdit.Location = New System.Drawing.Point(252, 4632)
        Me.PVP5_Proporcion_8UltraMaskedEdit.Name = "PVP5_Proporcion_8UltraMaskedEdit"
        Me.PVP5_Proporcion_8UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP5_Proporcion_8UltraMaskedEdit.TabIndex = 691
        '
        'PVP5_Proporcion_9UltraMaskedEdit
        '
        Me.PVP5_Proporcion_9UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_9", True))
        Me.PVP5_Proporcion_9UltraMaskedEdit.Location = New System.Drawing.Point(492, 4632)
        Me.PVP5_Proporcion_9UltraMaskedEdit.Name = "PVP5_Proporcion_9UltraMaskedEdit"
        Me.PVP5_Proporcion_9UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP5_Proporcion_9UltraMaskedEdit.TabIndex = 692
        '
        'PVP5_Suplemento_CombinadoUltraMaskedEdit
        '
        Me.PVP5_Suplemento_CombinadoUltraMaskedEdit.Location = New System.Drawing.Point(732, 4632)
        Me.PVP5_Suplemento_CombinadoUltraMaskedEdit.Name = "PVP5_Suplemento_CombinadoUltraMaskedEdit"
        Me.PVP5_Suplemento_CombinadoUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP5_Suplemento_CombinadoUltraMaskedEdit.TabIndex = 693
        '
        'PVP5UltraMaskedEdit
        '
        Me.PVP5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5", True))
        Me.PVP5UltraMaskedEdit.Location = New System.Drawing.Point(12, 4660)
        Me.PVP5UltraMaskedEdit.Name = "PVP5UltraMaskedEdit"
        Me.PVP5UltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.PVP5UltraMaskedEdit.TabIndex = 694
        '
        'Rango1Label
        '
        Me.Rango1Label.Location = New System.Drawing.Point(252, 4660)
        Me.Rango1Label.Name = "Rango1Label"
        Me.Rango1Label.Size = New System.Drawing.Size(230, 22)
        Me.Rango1Label.TabIndex = 695
        '
        'Rango2Label
        '
        Me.Rango2Label.Location = New System.Drawing.Point(492, 4660)
        Me.Rango2Label.Name = "Rango2Label"
        Me.Rango2Label.Size = New System.Drawing.Size(230, 22)
        Me.Rango2Label.TabIndex = 696
        '
        'ReferenciaLabel
        '
        Me.ReferenciaLabel.Location = New System.Drawing.Point(732, 4660)
        Me.ReferenciaLabel.Name = "ReferenciaLabel"
        Me.ReferenciaLabel.Size = New System.Drawing.Size(230, 22)
        Me.ReferenciaLabel.TabIndex = 697
        '
        'RubricaUltraMaskedEdit
        '
        Me.RubricaUltraMaskedEdit.Location = New System.Drawing.Point(12, 4688)
        Me.RubricaUltraMaskedEdit.Name = "RubricaUltraMaskedEdit"
        Me.RubricaUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.RubricaUltraMaskedEdit.TabIndex = 698
        '
        'RutaGrafico_SyleNexTellaNoLabelAsociado
        '
        Me.RutaGrafico_SyleNexTellaNoLabelAsociado.Location = New System.Drawing.Point(252, 4688)
        Me.RutaGrafico_SyleNexTellaNoLabelAsociado.Name = "RutaGrafico_SyleNexTellaNoLabelAsociado"
        Me.RutaGrafico_SyleNexTellaNoLabelAsociado.Size = New System.Drawing.Size(230, 22)
        Me.RutaGrafico_SyleNexTellaNoLabelAsociado.TabIndex = 699
        '
        'SDO_Aplicar_x_Unidades
        '
        Me.SDO_Aplicar_x_Unidades.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "SDO_Aplicar_x_Unidades", True))
        Me.SDO_Aplicar_x_Unidades.Location = New System.Drawing.Point(492, 4688)
        Me.SDO_Aplicar_x_Unidades.Name = "SDO_Aplicar_x_Unidades"
        Me.SDO_Aplicar_x_Unidades.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Aplicar_x_Unidades.TabIndex = 700
        '
        'SDO_Aplicar_x_UnidadesLabel
        '
        Me.SDO_Aplicar_x_UnidadesLabel.Location = New System.Drawing.Point(732, 4688)
        Me.SDO_Aplicar_x_UnidadesLabel.Name = "SDO_Aplicar_x_UnidadesLabel"
        Me.SDO_Aplicar_x_UnidadesLabel.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Aplicar_x_UnidadesLabel.TabIndex = 701
        '
        'SDO_Depar_Aplicar
        '
        Me.SDO_Depar_Aplicar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "SDO_Depar_Aplicar", True))
        Me.SDO_Depar_Aplicar.Location = New System.Drawing.Point(12, 4716)
        Me.SDO_Depar_Aplicar.Name = "SDO_Depar_Aplicar"
        Me.SDO_Depar_Aplicar.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Depar_Aplicar.TabIndex = 702
        '
        'SDO_Depar_AplicarBuscar
        '
        Me.SDO_Depar_AplicarBuscar.Location = New System.Drawing.Point(252, 4716)
        Me.SDO_Depar_AplicarBuscar.Name = "SDO_Depar_AplicarBuscar"
        Me.SDO_Depar_AplicarBuscar.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Depar_AplicarBuscar.TabIndex = 703
        '
        'SDO_Depar_AplicarLabelLookup
        '
        Me.SDO_Depar_AplicarLabelLookup.Location = New System.Drawing.Point(492, 4716)
        Me.SDO_Depar_AplicarLabelLookup.Name = "SDO_Depar_AplicarLabelLookup"
        Me.SDO_Depar_AplicarLabelLookup.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Depar_AplicarLabelLookup.TabIndex = 704
        '
        'SDO_Depar_Aplicar_Promo
        '
        Me.SDO_Depar_Aplicar_Promo.Location = New System.Drawing.Point(732, 4716)
        Me.SDO_Depar_Aplicar_Promo.Name = "SDO_Depar_Aplicar_Promo"
        Me.SDO_Depar_Aplicar_Promo.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Depar_Aplicar_Promo.TabIndex = 705
        '
        'SDO_Depar_Aplicar_PromoBuscar
        '
        Me.SDO_Depar_Aplicar_PromoBuscar.Location = New System.Drawing.Point(12, 4744)
        Me.SDO_Depar_Aplicar_PromoBuscar.Name = "SDO_Depar_Aplicar_PromoBuscar"
        Me.SDO_Depar_Aplicar_PromoBuscar.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Depar_Aplicar_PromoBuscar.TabIndex = 706
        '
        'SDO_Depar_Aplicar_PromoLookupLabel
        '
        Me.SDO_Depar_Aplicar_PromoLookupLabel.Location = New System.Drawing.Point(252, 4744)
        Me.SDO_Depar_Aplicar_PromoLookupLabel.Name = "SDO_Depar_Aplicar_PromoLookupLabel"
        Me.SDO_Depar_Aplicar_PromoLookupLabel.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Depar_Aplicar_PromoLookupLabel.TabIndex = 707
        '
        'SDO_Depar_AplicarMantenimiento
        '
        Me.SDO_Depar_AplicarMantenimiento.Location = New System.Drawing.Point(492, 4744)
        Me.SDO_Depar_AplicarMantenimiento.Name = "SDO_Depar_AplicarMantenimiento"
        Me.SDO_Depar_AplicarMantenimiento.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Depar_AplicarMantenimiento.TabIndex = 708
        '
        'SDO_Desc_Texto_Oferta
        '
        Me.SDO_Desc_Texto_Oferta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "SDO_Desc_Texto_Oferta", True))
        Me.SDO_Desc_Texto_Oferta.Location = New System.Drawing.Point(732, 4744)
        Me.SDO_Desc_Texto_Oferta.Name = "SDO_Desc_Texto_Oferta"
        Me.SDO_Desc_Texto_Oferta.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Desc_Texto_Oferta.TabIndex = 709
        '
        'SDO_Desc_Texto_OfertaLabel
        '
        Me.SDO_Desc_Texto_OfertaLabel.Location = New System.Drawing.Point(12, 4772)
        Me.SDO_Desc_Texto_OfertaLabel.Name = "SDO_Desc_Texto_OfertaLabel"
        Me.SDO_Desc_Texto_OfertaLabel.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Desc_Texto_OfertaLabel.TabIndex = 710
        '
        'SDO_Plu_Aplicar
        '
        Me.SDO_Plu_Aplicar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "SDO_Plu_Aplicar", True))
        Me.SDO_Plu_Aplicar.Location = New System.Drawing.Point(252, 4772)
        Me.SDO_Plu_Aplicar.Name = "SDO_Plu_Aplicar"
        Me.SDO_Plu_Aplicar.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Plu_Aplicar.TabIndex = 711
        '
        'SDO_Por_Cada_Unidad
        '
        Me.SDO_Por_Cada_Unidad.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "SDO_Por_Cada_Unidad", True))
        Me.SDO_Por_Cada_Unidad.Location = New System.Drawing.Point(492, 4772)
        Me.SDO_Por_Cada_Unidad.Name = "SDO_Por_Cada_Unidad"
        Me.SDO_Por_Cada_Unidad.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Por_Cada_Unidad.TabIndex = 712
        '
        'SDO_Por_Cada_UnidadLabel
        '
        Me.SDO_Por_Cada_UnidadLabel.Location = New System.Drawing.Point(732, 4772)
        Me.SDO_Por_Cada_UnidadLabel.Name = "SDO_Por_Cada_UnidadLabel"
        Me.SDO_Por_Cada_UnidadLabel.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Por_Cada_UnidadLabel.TabIndex = 713
        '
        'SDO_Tipo_Aplicar
        '
        Me.SDO_Tipo_Aplicar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "SDO_Tipo_Aplicar", True))
        Me.SDO_Tipo_Aplicar.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem31, ValueListItem32})
        Me.SDO_Tipo_Aplicar.Location = New System.Drawing.Point(12, 4800)
        Me.SDO_Tipo_Aplicar.Name = "SDO_Tipo_Aplicar"
        Me.SDO_Tipo_Aplicar.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Tipo_Aplicar.TabIndex = 714
        '
        'SDO_Tipo_Precio_Aplicar
        '
        Me.SDO_Tipo_Precio_Aplicar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "SDO_Tipo_Precio_Aplicar", True))
        Me.SDO_Tipo_Precio_Aplicar.Location = New System.Drawing.Point(252, 4800)
        Me.SDO_Tipo_Precio_Aplicar.Name = "SDO_Tipo_Precio_Aplicar"
        Me.SDO_Tipo_Precio_Aplicar.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Tipo_Precio_Aplicar.TabIndex = 715
        '
        'SDO_Tipo_Precio_AplicarLabel
        '
        Me.SDO_Tipo_Precio_AplicarLabel.Location = New System.Drawing.Point(492, 4800)
        Me.SDO_Tipo_Precio_AplicarLabel.Name = "SDO_Tipo_Precio_AplicarLabel"
        Me.SDO_Tipo_Precio_AplicarLabel.Size = New System.Drawing.Size(230, 22)
        Me.SDO_Tipo_Precio_AplicarLabel.TabIndex = 716
        '
        'SDODEptoMto
        '
        Me.SDODEptoMto.Location = New System.Drawing.Point(732, 4800)
        Me.SDODEptoMto.Name = "SDODEptoMto"
        Me.SDODEptoMto.Size = New System.Drawing.Size(230, 22)
        Me.SDODEptoMto.TabIndex = 717
        '
        'SubfamBuscar
        '
        Me.SubfamBuscar.Location = New System.Drawing.Point(12, 4828)
        Me.SubfamBuscar.Name = "SubfamBuscar"
        Me.SubfamBuscar.Size = New System.Drawing.Size(230, 22)
        Me.SubfamBuscar.TabIndex = 718
        '
        'SubFamiliaLookup
        '
        Me.SubFamiliaLookup.Location = New System.Drawing.Point(252, 4828)
        Me.SubFamiliaLookup.Name = "SubFamiliaLookup"
        Me.SubFamiliaLookup.Size = New System.Drawing.Size(230, 22)
        Me.SubFamiliaLookup.TabIndex = 719
        '
        'SugerenciasMto
        '
        Me.SugerenciasMto.Location = New System.Drawing.Point(492, 4828)
        Me.SugerenciasMto.Name = "SugerenciasMto"
        Me.SugerenciasMto.Size = New System.Drawing.Size(230, 22)
        Me.SugerenciasMto.TabIndex = 720
        '
        'Sumar_Restar_AlFinal
        '
        Me.Sumar_Restar_AlFinal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Sumar_Restar_AlFinal", True))
        Me.Sumar_Restar_AlFinal.Location = New System.Drawing.Point(732, 4828)
        Me.Sumar_Restar_AlFinal.Name = "Sumar_Restar_AlFinal"
        Me.Sumar_Restar_AlFinal.Size = New System.Drawing.Size(230, 22)
        Me.Sumar_Restar_AlFinal.TabIndex = 721
        '
        'Sumar_Restar_AlFinalLabel
        '
        Me.Sumar_Restar_AlFinalLabel.Location = New System.Drawing.Point(12, 4856)
        Me.Sumar_Restar_AlFinalLabel.Name = "Sumar_Restar_AlFinalLabel"
        Me.Sumar_Restar_AlFinalLabel.Size = New System.Drawing.Size(230, 22)
        Me.Sumar_Restar_AlFinalLabel.TabIndex = 722
        '
        'TaraLabel
        '
        Me.TaraLabel.Location = New System.Drawing.Point(252, 4856)
        Me.TaraLabel.Name = "TaraLabel"
        Me.TaraLabel.Size = New System.Drawing.Size(230, 22)
        Me.TaraLabel.TabIndex = 723
        '
        'Tarifa1Label
        '
        Me.Tarifa1Label.Location = New System.Drawing.Point(492, 4856)
        Me.Tarifa1Label.Name = "Tarifa1Label"
        Me.Tarifa1Label.Size = New System.Drawing.Size(230, 22)
        Me.Tarifa1Label.TabIndex = 724
        '
        'Tarifa2Label
        '
        Me.Tarifa2Label.Location = New System.Drawing.Point(732, 4856)
        Me.Tarifa2Label.Name = "Tarifa2Label"
        Me.Tarifa2Label.Size = New System.Drawing.Size(230, 22)
        Me.Tarifa2Label.TabIndex = 725
        '
        'Tarifa4Label
        '
        Me.Tarifa4Label.Location = New System.Drawing.Point(12, 4884)
        Me.Tarifa4Label.Name = "Tarifa4Label"
        Me.Tarifa4Label.Size = New System.Drawing.Size(230, 22)
        Me.Tarifa4Label.TabIndex = 726
        '
        'TellaNoPAFN
        '
        Me.TellaNoPAFN.Location = New System.Drawing.Point(252, 4884)
        Me.TellaNoPAFN.Name = "TellaNoPAFN"
        Me.TellaNoPAFN.Size = New System.Drawing.Size(230, 22)
        Me.TellaNoPAFN.TabIndex = 727
        '
        'TellaNoPMP
        '
        Me.TellaNoPMP.Location = New System.Drawing.Point(492, 4884)
        Me.TellaNoPMP.Name = "TellaNoPMP"
        Me.TellaNoPMP.Size = New System.Drawing.Size(230, 22)
        Me.TellaNoPMP.TabIndex = 728
        '
        'TellaNoPMS
        '
        Me.TellaNoPMS.Location = New System.Drawing.Point(732, 4884)
        Me.TellaNoPMS.Name = "TellaNoPMS"
        Me.TellaNoPMS.Size = New System.Drawing.Size(230, 22)
        Me.TellaNoPMS.TabIndex = 729
        '
        'TellaNoTCU
        '
        Me.TellaNoTCU.Location = New System.Drawing.Point(12, 4912)
        Me.TellaNoTCU.Name = "TellaNoTCU"
        Me.TellaNoTCU.Size = New System.Drawing.Size(230, 22)
        Me.TellaNoTCU.TabIndex = 730
        '
        'TellaNoUCUPC
        '
        Me.TellaNoUCUPC.Location = New System.Drawing.Point(252, 4912)
        Me.TellaNoUCUPC.Name = "TellaNoUCUPC"
        Me.TellaNoUCUPC.Size = New System.Drawing.Size(230, 22)
        Me.TellaNoUCUPC.TabIndex = 731
        '
        'tellanoVariaciones2Grid
        '
        Me.tellanoVariaciones2Grid.Location = New System.Drawing.Point(12, 12)
        Me.tellanoVariaciones2Grid.Name = "tellanoVariaciones2Grid"
        Me.tellanoVariaciones2Grid.Size = New System.Drawing.Size(900, 160)
        Me.tellanoVariaciones2Grid.TabIndex = 732
        '
        'tellanoVariaciones3Grid
        '
        Me.tellanoVariaciones3Grid.Location = New System.Drawing.Point(12, 12)
        Me.tellanoVariaciones3Grid.Name = "tellanoVariaciones3Grid"
        Me.tellanoVariaciones3Grid.Size = New System.Drawing.Size(900, 160)
        Me.tellanoVariaciones3Grid.TabIndex = 733
        '
        'tellanoVariacionesGrid
        '
        Me.tellanoVariacionesGrid.Location = New System.Drawing.Point(12, 12)
        Me.tellanoVariacionesGrid.Name = "tellanoVariacionesGrid"
        Me.tellanoVariacionesGrid.Size = New System.Drawing.Size(900, 160)
        Me.tellanoVariacionesGrid.TabIndex = 734
        '
        'Temporada
        '
        Me.Temporada.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Temporada", True))
        Me.Temporada.Location = New System.Drawing.Point(492, 4912)
        Me.Temporada.Name = "Temporada"
        Me.Temporada.Size = New System.Drawing.Size(230, 22)
        Me.Temporada.TabIndex = 735
        '
        'TemporadaBuscar
        '
        Me.TemporadaBuscar.Location = New System.Drawing.Point(732, 4912)
        Me.TemporadaBuscar.Name = "TemporadaBuscar"
        Me.TemporadaBuscar.Size = New System.Drawing.Size(230, 22)
        Me.TemporadaBuscar.TabIndex = 736
        '
        'TemporadaLabelLookup
        '
        Me.TemporadaLabelLookup.Location = New System.Drawing.Point(12, 4940)
        Me.TemporadaLabelLookup.Name = "TemporadaLabelLookup"
        Me.TemporadaLabelLookup.Size = New System.Drawing.Size(230, 22)
        Me.TemporadaLabelLookup.TabIndex = 737
        '
        'TextoUltraTextEditor
        '
        Me.TextoUltraTextEditor.Location = New System.Drawing.Point(252, 4940)
        Me.TextoUltraTextEditor.Name = "TextoUltraTextEditor"
        Me.TextoUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.TextoUltraTextEditor.TabIndex = 738
        '
        'Tipo1Label
        '
        Me.Tipo1Label.Location = New System.Drawing.Point(492, 4940)
        Me.Tipo1Label.Name = "Tipo1Label"
        Me.Tipo1Label.Size = New System.Drawing.Size(230, 22)
        Me.Tipo1Label.TabIndex = 739
        '
        'Tipo2Label
        '
        Me.Tipo2Label.Location = New System.Drawing.Point(732, 4940)
        Me.Tipo2Label.Name = "Tipo2Label"
        Me.Tipo2Label.Size = New System.Drawing.Size(230, 22)
        Me.Tipo2Label.TabIndex = 740
        '
        'Tipo_Asociacion_CombinadoUltraOptionSet
        '
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Tipo_Asociacion_Combinado", True))
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem33, ValueListItem34, ValueListItem35})
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Location = New System.Drawing.Point(12, 4968)
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Name = "Tipo_Asociacion_CombinadoUltraOptionSet"
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Size = New System.Drawing.Size(230, 22)
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.TabIndex = 741
        '
        'Tipo_CosteUltraOptionSet
        '
        Me.Tipo_CosteUltraOptionSet.Location = New System.Drawing.Point(252, 4968)
        Me.Tipo_CosteUltraOptionSet.Name = "Tipo_CosteUltraOptionSet"
        Me.Tipo_CosteUltraOptionSet.Size = New System.Drawing.Size(230, 22)
        Me.Tipo_CosteUltraOptionSet.TabIndex = 742
        '
        'Tipo_Envase_UnidadUltraTextEditor
        '
        Me.Tipo_Envase_UnidadUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Tipo_Envase_Unidad", True))
        Me.Tipo_Envase_UnidadUltraTextEditor.Location = New System.Drawing.Point(492, 4968)
        Me.Tipo_Envase_UnidadUltraTextEditor.Name = "Tipo_Envase_UnidadUltraTextEditor"
        Me.Tipo_Envase_UnidadUltraTextEditor.Size = New System.Drawing.Size(230, 22)
        Me.Tipo_Envase_UnidadUltraTextEditor.TabIndex = 743
        '
        'Tipo_Impresion_CocinaUltraOptionSet
        '
        Me.Tipo_Impresion_CocinaUltraOptionSet.Location = New System.Drawing.Point(732, 4968)
        Me.Tipo_Impresion_CocinaUltraOptionSet.Name = "Tipo_Impresion_CocinaUltraOptionSet"
        Me.Tipo_Impresion_CocinaUltraOptionSet.Size = New System.Drawing.Size(230, 22)
        Me.Tipo_Impresion_CocinaUltraOptionSet.TabIndex = 744
        '
        'Tipo_Oferta_Activa
        '
        Me.Tipo_Oferta_Activa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Tipo_Oferta_Activa", True))
        Me.Tipo_Oferta_Activa.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem36, ValueListItem37, ValueListItem38, ValueListItem39, ValueListItem40})
        Me.Tipo_Oferta_Activa.Location = New System.Drawing.Point(12, 4996)
        Me.Tipo_Oferta_Activa.Name = "Tipo_Oferta_Activa"
        Me.Tipo_Oferta_Activa.Size = New System.Drawing.Size(230, 22)
        Me.Tipo_Oferta_Activa.TabIndex = 745
        '
        'Tipo_Oferta_ActivaHOS
        '
        Me.Tipo_Oferta_ActivaHOS.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem41, ValueListItem42})
        Me.Tipo_Oferta_ActivaHOS.Location = New System.Drawing.Point(252, 4996)
        Me.Tipo_Oferta_ActivaHOS.Name = "Tipo_Oferta_ActivaHOS"
        Me.Tipo_Oferta_ActivaHOS.Size = New System.Drawing.Size(230, 22)
        Me.Tipo_Oferta_ActivaHOS.TabIndex = 746
        '
        'Tipo_Precio_Consumicion
        '
        Me.Tipo_Precio_Consumicion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Tipo_Precio_Consumicion", True))
        Me.Tipo_Precio_Consumicion.Location = New System.Drawing.Point(492, 4996)
        Me.Tipo_Precio_Consumicion.Name = "Tipo_Precio_Consumicion"
        Me.Tipo_Precio_Consumicion.Size = New System.Drawing.Size(230, 22)
        Me.Tipo_Precio_Consumicion.TabIndex = 747
        '
        'Tipo_Precio_ConsumicionLabel
        '
        Me.Tipo_Precio_ConsumicionLabel.Location = New System.Drawing.Point(732, 4996)
        Me.Tipo_Precio_ConsumicionLabel.Name = "Tipo_Precio_ConsumicionLabel"
        Me.Tipo_Precio_ConsumicionLabel.Size = New System.Drawing.Size(230, 22)
        Me.Tipo_Precio_ConsumicionLabel.TabIndex = 748
        '
        'Tipo_RedondeoUltraOptionSet
        '
        Me.Tipo_RedondeoUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Tipo_Redondeo", True))
        Me.Tipo_RedondeoUltraOptionSet.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem43, ValueListItem44, ValueListItem45})
        Me.Tipo_RedondeoUltraOptionSet.Location = New System.Drawing.Point(12, 5024)
        Me.Tipo_RedondeoUltraOptionSet.Name = "Tipo_RedondeoUltraOptionSet"
        Me.Tipo_RedondeoUltraOptionSet.Size = New System.Drawing.Size(230, 22)
        Me.Tipo_RedondeoUltraOptionSet.TabIndex = 749
        '
        'Tipo_ServicioUltraOptionSet
        '
        Me.Tipo_ServicioUltraOptionSet.Location = New System.Drawing.Point(252, 5024)
        Me.Tipo_ServicioUltraOptionSet.Name = "Tipo_ServicioUltraOptionSet"
        Me.Tipo_ServicioUltraOptionSet.Size = New System.Drawing.Size(230, 22)
        Me.Tipo_ServicioUltraOptionSet.TabIndex = 750
        '
        'TipoImpuesto1Label
        '
        Me.TipoImpuesto1Label.Location = New System.Drawing.Point(492, 5024)
        Me.TipoImpuesto1Label.Name = "TipoImpuesto1Label"
        Me.TipoImpuesto1Label.Size = New System.Drawing.Size(230, 22)
        Me.TipoImpuesto1Label.TabIndex = 751
        '
        'TipoImpuesto2Label
        '
        Me.TipoImpuesto2Label.Location = New System.Drawing.Point(732, 5024)
        Me.TipoImpuesto2Label.Name = "TipoImpuesto2Label"
        Me.TipoImpuesto2Label.Size = New System.Drawing.Size(230, 22)
        Me.TipoImpuesto2Label.TabIndex = 752
        '
        'TipoMenuBuscar
        '
        Me.TipoMenuBuscar.Location = New System.Drawing.Point(12, 5052)
        Me.TipoMenuBuscar.Name = "TipoMenuBuscar"
        Me.TipoMenuBuscar.Size = New System.Drawing.Size(230, 22)
        Me.TipoMenuBuscar.TabIndex = 753
        '
        'TipoMenuMto
        '
        Me.TipoMenuMto.Location = New System.Drawing.Point(252, 5052)
        Me.TipoMenuMto.Name = "TipoMenuMto"
        Me.TipoMenuMto.Size = New System.Drawing.Size(230, 22)
        Me.TipoMenuMto.TabIndex = 754
        '
        'TipoPrecioLabel
        '
        Me.TipoPrecioLabel.Location = New System.Drawing.Point(492, 5052)
        Me.TipoPrecioLabel.Name = "TipoPrecioLabel"
        Me.TipoPrecioLabel.Size = New System.Drawing.Size(230, 22)
        Me.TipoPrecioLabel.TabIndex = 755
        '
        'TipoProductoLabel
        '
        Me.TipoProductoLabel.Location = New System.Drawing.Point(732, 5052)
        Me.TipoProductoLabel.Name = "TipoProductoLabel"
        Me.TipoProductoLabel.Size = New System.Drawing.Size(230, 22)
        Me.TipoProductoLabel.TabIndex = 756
        '
        'TipoProducto2Label
        '
        Me.TipoProducto2Label.Location = New System.Drawing.Point(12, 5080)
        Me.TipoProducto2Label.Name = "TipoProducto2Label"
        Me.TipoProducto2Label.Size = New System.Drawing.Size(230, 22)
        Me.TipoProducto2Label.TabIndex = 757
        '
        'TipoVentaLabel
        '
        Me.TipoVentaLabel.Location = New System.Drawing.Point(252, 5080)
        Me.TipoVentaLabel.Name = "TipoVentaLabel"
        Me.TipoVentaLabel.Size = New System.Drawing.Size(230, 22)
        Me.TipoVentaLabel.TabIndex = 758
        '
        'TituloOferta1Label
        '
        Me.TituloOferta1Label.Location = New System.Drawing.Point(492, 5080)
        Me.TituloOferta1Label.Name = "TituloOferta1Label"
        Me.TituloOferta1Label.Size = New System.Drawing.Size(230, 22)
        Me.TituloOferta1Label.TabIndex = 759
        '
        'TituloOferta2Label
        '
        Me.TituloOferta2Label.Location = New System.Drawing.Point(732, 5080)
        Me.TituloOferta2Label.Name = "TituloOferta2Label"
        Me.TituloOferta2Label.Size = New System.Drawing.Size(230, 22)
        Me.TituloOferta2Label.TabIndex = 760
        '
        'TituloOferta2HOSLabel
        '
        Me.TituloOferta2HOSLabel.Location = New System.Drawing.Point(12, 5108)
        Me.TituloOferta2HOSLabel.Name = "TituloOferta2HOSLabel"
        Me.TituloOferta2HOSLabel.Size = New System.Drawing.Size(230, 22)
        Me.TituloOferta2HOSLabel.TabIndex = 761
        '
        'TituloOferta3Label
        '
        Me.TituloOferta3Label.Location = New System.Drawing.Point(252, 5108)
        Me.TituloOferta3Label.Name = "TituloOferta3Label"
        Me.TituloOferta3Label.Size = New System.Drawing.Size(230, 22)
        Me.TituloOferta3Label.TabIndex = 762
        '
        'TituloOferta4Label
        '
        Me.TituloOferta4Label.Location = New System.Drawing.Point(492, 5108)
        Me.TituloOferta4Label.Name = "TituloOferta4Label"
        Me.TituloOferta4Label.Size = New System.Drawing.Size(230, 22)
        Me.TituloOferta4Label.TabIndex = 763
        '
        'Total_Escandallo_A_UPCCMtoLabelFormat
        '
        Me.Total_Escandallo_A_UPCCMtoLabelFormat.Location = New System.Drawing.Point(732, 5108)
        Me.Total_Escandallo_A_UPCCMtoLabelFormat.Name = "Total_Escandallo_A_UPCCMtoLabelFormat"
        Me.Total_Escandallo_A_UPCCMtoLabelFormat.Size = New System.Drawing.Size(230, 22)
        Me.Total_Escandallo_A_UPCCMtoLabelFormat.TabIndex = 764
        '
        'Trazabilidad_TPV_TellaNoEditorCheck
        '
        Me.Trazabilidad_TPV_TellaNoEditorCheck.Location = New System.Drawing.Point(12, 5136)
        Me.Trazabilidad_TPV_TellaNoEditorCheck.Name = "Trazabilidad_TPV_TellaNoEditorCheck"
        Me.Trazabilidad_TPV_TellaNoEditorCheck.Size = New System.Drawing.Size(230, 22)
        Me.Trazabilidad_TPV_TellaNoEditorCheck.TabIndex = 765
        '
        'UbicacionLabel
        '
        Me.UbicacionLabel.Location = New System.Drawing.Point(252, 5136)
        Me.UbicacionLabel.Name = "UbicacionLabel"
        Me.UbicacionLabel.Size = New System.Drawing.Size(230, 22)
        Me.UbicacionLabel.TabIndex = 766
        '
        'UdsLabel
        '
        Me.UdsLabel.Location = New System.Drawing.Point(492, 5136)
        Me.UdsLabel.Name = "UdsLabel"
        Me.UdsLabel.Size = New System.Drawing.Size(230, 22)
        Me.UdsLabel.TabIndex = 767
        '
        'Uds_CompraLabel
        '
        Me.Uds_CompraLabel.Location = New System.Drawing.Point(732, 5136)
        Me.Uds_CompraLabel.Name = "Uds_CompraLabel"
        Me.Uds_CompraLabel.Size = New System.Drawing.Size(230, 22)
        Me.Uds_CompraLabel.TabIndex = 768
        '
        'Uds_EscandalladasLabel
        '
        Me.Uds_EscandalladasLabel.Location = New System.Drawing.Point(12, 5164)
        Me.Uds_EscandalladasLabel.Name = "Uds_EscandalladasLabel"
        Me.Uds_EscandalladasLabel.Size = New System.Drawing.Size(230, 22)
        Me.Uds_EscandalladasLabel.TabIndex = 769
        '
        'Uds_VentaLabel
        '
        Me.Uds_VentaLabel.Location = New System.Drawing.Point(252, 5164)
        Me.Uds_VentaLabel.Name = "Uds_VentaLabel"
        Me.Uds_VentaLabel.Size = New System.Drawing.Size(230, 22)
        Me.Uds_VentaLabel.TabIndex = 770
        '
        'ULote_Trazabilidad_Origen
        '
        Me.ULote_Trazabilidad_Origen.Location = New System.Drawing.Point(492, 5164)
        Me.ULote_Trazabilidad_Origen.Name = "ULote_Trazabilidad_Origen"
        Me.ULote_Trazabilidad_Origen.Size = New System.Drawing.Size(230, 22)
        Me.ULote_Trazabilidad_Origen.TabIndex = 771
        '
        'Unidades1Label
        '
        Me.Unidades1Label.Location = New System.Drawing.Point(732, 5164)
        Me.Unidades1Label.Name = "Unidades1Label"
        Me.Unidades1Label.Size = New System.Drawing.Size(230, 22)
        Me.Unidades1Label.TabIndex = 772
        '
        'Unidades2Label
        '
        Me.Unidades2Label.Location = New System.Drawing.Point(12, 5192)
        Me.Unidades2Label.Name = "Unidades2Label"
        Me.Unidades2Label.Size = New System.Drawing.Size(230, 22)
        Me.Unidades2Label.TabIndex = 773
        '
        'Unidades3Label
        '
        Me.Unidades3Label.Location = New System.Drawing.Point(252, 5192)
        Me.Unidades3Label.Name = "Unidades3Label"
        Me.Unidades3Label.Size = New System.Drawing.Size(230, 22)
        Me.Unidades3Label.TabIndex = 774
        '
        'Unidades_EnvaseUltraMaskedEdit
        '
        Me.Unidades_EnvaseUltraMaskedEdit.Location = New System.Drawing.Point(492, 5192)
        Me.Unidades_EnvaseUltraMaskedEdit.Name = "Unidades_EnvaseUltraMaskedEdit"
        Me.Unidades_EnvaseUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Unidades_EnvaseUltraMaskedEdit.TabIndex = 775
        '
        'Unidades_MinimasUltraMaskedEdit
        '
        Me.Unidades_MinimasUltraMaskedEdit.Location = New System.Drawing.Point(732, 5192)
        Me.Unidades_MinimasUltraMaskedEdit.Name = "Unidades_MinimasUltraMaskedEdit"
        Me.Unidades_MinimasUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Unidades_MinimasUltraMaskedEdit.TabIndex = 776
        '
        'Unidades_MultiploUltraMaskedEdit
        '
        Me.Unidades_MultiploUltraMaskedEdit.Location = New System.Drawing.Point(12, 5220)
        Me.Unidades_MultiploUltraMaskedEdit.Name = "Unidades_MultiploUltraMaskedEdit"
        Me.Unidades_MultiploUltraMaskedEdit.Size = New System.Drawing.Size(230, 22)
        Me.Unidades_MultiploUltraMaskedEdit.TabIndex = 777
        '
        'UPCCMtoLabelFormat
        '
        Me.UPCCMtoLabelFormat.Location = New System.Drawing.Point(252, 5220)
        Me.UPCCMtoLabelFormat.Name = "UPCCMtoLabelFormat"
        Me.UPCCMtoLabelFormat.Size = New System.Drawing.Size(230, 22)
        Me.UPCCMtoLabelFormat.TabIndex = 778
        '
        'Updated_PPV
        '
        Me.Updated_PPV.Location = New System.Drawing.Point(492, 5220)
        Me.Updated_PPV.Name = "Updated_PPV"
        Me.Updated_PPV.Size = New System.Drawing.Size(230, 22)
        Me.Updated_PPV.TabIndex = 779
        '
        'WebLabel
        '
        Me.WebLabel.Location = New System.Drawing.Point(732, 5220)
        Me.WebLabel.Name = "WebLabel"
        Me.WebLabel.Size = New System.Drawing.Size(230, 22)
        Me.WebLabel.TabIndex = 780
        '
        'ArticulosBindingSource
        '
        Me.ArticulosBindingSource.DataMember = "Articulos"
        Me.ArticulosBindingSource.DataSource = Me.DsArticulos
        '
        'DsArticulos
        '
        Me.DsArticulos.DataSetName = "DsArticulos"
        Me.DsArticulos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArticleForm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 680)
        Me.Controls.Add(Me.FichaTabControl)
        Me.Name = "ArticleForm3"
        Me.FichaTabControlPage1.ResumeLayout(False)
        Me.FichaTabControlPage2.ResumeLayout(False)
        Me.FichaTabControlPage3.ResumeLayout(False)
        Me.FichaTabControlPage4.ResumeLayout(False)
        Me.FichaTabControlPage5.ResumeLayout(False)
        Me.FichaTabControlPage6.ResumeLayout(False)
        Me.FichaTabControlPage7.ResumeLayout(False)
        Me.GeneralTabControlPage1.ResumeLayout(False)
        Me.GeneralTabControlPage2.ResumeLayout(False)
        Me.GeneralTabControlPage3.ResumeLayout(False)
        Me.GeneralTabControlPage4.ResumeLayout(False)
        Me.GeneralTabControlPage5.ResumeLayout(False)
        Me.GeneralTabControlPage6.ResumeLayout(False)
        Me.GeneralTabControlPage7.ResumeLayout(False)
        Me.SeccionesTabControlPage1.ResumeLayout(False)
        Me.SeccionesTabControlPage2.ResumeLayout(False)
        Me.SeccionesTabControlPage3.ResumeLayout(False)
        Me.SeccionesTabControlPage4.ResumeLayout(False)
        Me.SeccionesTabControlPage5.ResumeLayout(False)
        Me.SeccionesTabControlPage6.ResumeLayout(False)
        Me.SeccionesTabControlPage7.ResumeLayout(False)
        Me.SeccionesTabControlPage8.ResumeLayout(False)
        Me.SeccionesTabControlPage9.ResumeLayout(False)
        Me.SeccionesTabControlPage10.ResumeLayout(False)
        Me.SeccionesTabControlPage11.ResumeLayout(False)
        Me.SeccionesTabControlPage12.ResumeLayout(False)
        Me.SeccionesTabControlPage13.ResumeLayout(False)
        Me.ComprasTabControlPage1.ResumeLayout(False)
        Me.ComprasTabControlPage2.ResumeLayout(False)
        Me.ProveedoresTabControlPage1.ResumeLayout(False)
        Me.ProveedoresTabControlPage2.ResumeLayout(False)
        Me.LineasTabControlPage1.ResumeLayout(False)
        Me.DetalleTabControlPage1.ResumeLayout(False)
        CType(Me.FichaTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeccionesTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComprasTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProveedoresTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineasTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetalleTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodAlergias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodAlm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodAux, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodCombinacionesTyC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodDefinicionTyC_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodDefinicionTyC_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodDefinicionTyC_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodPerfilSuplementos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodPvs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodSubTrf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodTrf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodTrfValLin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridLineasTarifasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlAlergenos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlPerfilSuplementos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IGGridAlternativos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IGGridCodigosAlternativos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IGGridStockAlmacenes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IGLineasTarifasPromociones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IGPedidosPendientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IGTarifaCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IGtarifaComprasOfertas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tellanoVariaciones2Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tellanoVariaciones3Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tellanoVariacionesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CodAlergias.DataSource = New System.Windows.Forms.BindingSource(Me.ArticulosBindingSource, "FK_Articulos_Alergias_Articulos")
        Me.CodAlm.DataSource = New System.Windows.Forms.BindingSource(Me.ArticulosBindingSource, "FK_Articulos_Stock_Articulos")
        Me.CodAux.DataSource = New System.Windows.Forms.BindingSource(Me.ArticulosBindingSource, "FK_Articulos_Coeficientes_Articulos")
        Me.CodCombinacionesTyC.DataSource = New System.Windows.Forms.BindingSource(Me.ArticulosBindingSource, "FK_Articulos_TyC_Articulos")
        Me.CodDefinicionTyC_1.DataSource = New System.Windows.Forms.BindingSource(Me.ArticulosBindingSource, "FK_Articulos_TyC_Definicion_Articulos")
        Me.CodDefinicionTyC_2.DataSource = New System.Windows.Forms.BindingSource(Me.ArticulosBindingSource, "FK_Articulos_TyC_Definicion_Articulos")
        Me.CodDefinicionTyC_3.DataSource = New System.Windows.Forms.BindingSource(Me.ArticulosBindingSource, "FK_Articulos_TyC_Definicion_Articulos")
        Me.CodPerfilSuplementos.DataSource = New System.Windows.Forms.BindingSource(Me.ArticulosBindingSource, "FK_Articulos_PerfilSuplementos_Articulos")
        Me.CodProveedor.DataSource = New System.Windows.Forms.BindingSource(Me.ArticulosBindingSource, "FK_Articulos_Escandallos_Articulos")
        Me.CodPvs.DataSource = New System.Windows.Forms.BindingSource(Me.ArticulosBindingSource, "FK_Articulos_Alternativos_Articulos")
        Me.CodSubTrf.DataSource = New System.Windows.Forms.BindingSource(Me.ArticulosBindingSource, "Articulos_Articulos_UltimosPrecios")
        Me.CodTrf.DataSource = New System.Windows.Forms.BindingSource(Me.ArticulosBindingSource, "FK_Articulos_PreciosPactados_Articulos")
        Me.CodTrfValLin.DataSource = New System.Windows.Forms.BindingSource(Me.ArticulosBindingSource, "FK_Articulos_TarifasFactur_Articulos")
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FichaTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents FichaTabControlSharedPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents FichaTabControlPage1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents FichaTabControlPage2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents FichaTabControlPage3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents FichaTabControlPage4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents FichaTabControlPage5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents FichaTabControlPage6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents FichaTabControlPage7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GeneralTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents GeneralTabControlSharedPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabControlPage1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GeneralTabControlPage2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GeneralTabControlPage3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GeneralTabControlPage4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GeneralTabControlPage5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GeneralTabControlPage6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GeneralTabControlPage7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SeccionesTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents SeccionesTabControlSharedPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents SeccionesTabControlPage1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SeccionesTabControlPage2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SeccionesTabControlPage3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SeccionesTabControlPage4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SeccionesTabControlPage5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SeccionesTabControlPage6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SeccionesTabControlPage7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SeccionesTabControlPage8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SeccionesTabControlPage9 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SeccionesTabControlPage10 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SeccionesTabControlPage11 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SeccionesTabControlPage12 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SeccionesTabControlPage13 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ComprasTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents ComprasTabControlSharedPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents ComprasTabControlPage1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ComprasTabControlPage2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ProveedoresTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents ProveedoresTabControlSharedPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents ProveedoresTabControlPage1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ProveedoresTabControlPage2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents LineasTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents LineasTabControlSharedPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents LineasTabControlPage1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents DetalleTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents DetalleTabControlSharedPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents DetalleTabControlPage1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents AccionLabel As System.Windows.Forms.Label
    Friend WithEvents Accion10Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Accion11Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Accion1Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Accion2Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Accion3Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Accion4Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Accion5Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Accion6Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Accion7Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Accion8Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Accion9Button As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Activar_Coste_Manual_En_Ventas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Activar_Coste_ManualCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Activar_DefinicionTyC_1 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Activar_DefinicionTyC_2 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Activar_DefinicionTyC_3 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Activar_OpcionCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Acumula_PuntosUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ADevolucionUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Adulto_Menos As CapaUtil.TellaNoEditorOption
    Friend WithEvents AlergenosLabel As System.Windows.Forms.Label
    Friend WithEvents AplicarLabel As System.Windows.Forms.Label
    Friend WithEvents Aplicar_Precio_PorTyc As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Aplicar_RedondeoUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AplicarDtosDelArticuloEn_Combinados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AplicarDtosDelArticuloEn_Proporciones As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AplicarDtosDelArticuloEn_Tyc As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AplicarPrecioCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Art10Buscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Art2Buscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Art3Buscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Art4Buscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Art5Buscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Art7Buscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Art8Buscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Art9Buscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Articulo_Apto_Menores As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Articulo_Con_Alergias As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Articulo_Con_Num_Serie As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Articulo_ConRebajas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Articulo_Entrada As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Articulo_InactivoLabel As System.Windows.Forms.Label
    Friend WithEvents Articulo_RebajadoUltraCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Articulo_TrazabilidadLabel As System.Windows.Forms.Label
    Friend WithEvents Articulo_TyC As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Articulo_Web As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ArticuloDestacable_Web As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ArticuloGrupoCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ArticuloOpcionCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ArticuloVentaCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Asociar1Label As System.Windows.Forms.Label
    Friend WithEvents Asociar2Label As System.Windows.Forms.Label
    Friend WithEvents AvisoLabel As System.Windows.Forms.Label
    Friend WithEvents Aviso2Label As System.Windows.Forms.Label
    Friend WithEvents Bloqueo_Compras As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Bloqueo_Ventas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents BloqueoCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents BloqueoUltraCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents BuscarDepartamento1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents BuscarLotesPerfiles As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents BuscarPlu1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CADepartamento As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CaFastFood As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Calculo1Label As System.Windows.Forms.Label
    Friend WithEvents Calculo2Label As System.Windows.Forms.Label
    Friend WithEvents CalculoTotalesProporcionGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Cambiar_Precio_Si_Result_Mayor_ActualUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Cambiar_PVP_Entrar_AlbaCUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CaMenu As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Campo1Label As System.Windows.Forms.Label
    Friend WithEvents Campo2Label As System.Windows.Forms.Label
    Friend WithEvents Canjeable_PuntosUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Cantidad_Descontar_Proporcion_2Label As System.Windows.Forms.Label
    Friend WithEvents Cantidad_Descontar_Proporcion_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cantidad_Descontar_Proporcion_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cantidad_Descontar_Proporcion_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cantidad_Descontar_Proporcion_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cantidad_Descontar_Proporcion_6UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cantidad_Descontar_Proporcion_7UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cantidad_Descontar_Proporcion_8UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cantidad_Descontar_Proporcion_9UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CaPack As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CaPack2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CaPerfilSuplemento As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CaPerfilSuplementoAc As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CaSugerencia As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CaSugerenciaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents cFechas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents cmbRegimenIvaForzado As CapaUtil.TellaNoEditorCombo
    Friend WithEvents CmbRegimenIvaForzadoDos As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Cocina1Label As System.Windows.Forms.Label
    Friend WithEvents Cocina2Label As System.Windows.Forms.Label
    Friend WithEvents Cod_Depto_Aplicar As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cod_Depto_Venta As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cod_Depto_VentaLabel As System.Windows.Forms.Label
    Friend WithEvents Cod_Familia As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cod_Iva As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cod_IvaVentaTPV As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cod_SubFamilia As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodAlergias As CapaUtil.TellaNoGrid
    Friend WithEvents CodAlm As CapaUtil.TellaNoGrid
    Friend WithEvents CodAux As CapaUtil.TellaNoGrid
    Friend WithEvents CodCombinacionesTyC As CapaUtil.TellaNoGrid
    Friend WithEvents CodDefinicionTyC_1 As CapaUtil.TellaNoGrid
    Friend WithEvents CodDefinicionTyC_2 As CapaUtil.TellaNoGrid
    Friend WithEvents CodDefinicionTyC_3 As CapaUtil.TellaNoGrid
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo_Articulo_CombinadoUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo_ConfigGuardarropa As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_ConfigGuardarropaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Codigo_ConfigGuardarropaLabelLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Codigo_Depto_Asoc_CombinadoLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo_FabricanteCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Codigo_Familia_CombinadoUltraCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Codigo_FamiliaCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Codigo_GenericoCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Codigo_IVA_HosteleriaDos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_IVA_Venta As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_IVA_VentaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Codigo_IVA_VentaLabelLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Codigo_Marca As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_MarcaLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo_MarcaLabelLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Codigo_Perfil_ComentarioLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo_PluUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo_SeccionUltraCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Codigo_SubfamiliaCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Codigo_TemporadaCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Codigo_TipoArticulo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_TipoArticuloBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Codigo_TipoArticuloLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo_TipoArticuloLabelLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CodigoAlternativoLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoAsocLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoAsocBono As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoAsocBonoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoAsocBonoLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoAsocBonoMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents CodigoAsocComentarios As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoAsocFastFood As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoAsocMenu As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoAsocPack As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoAsocPackBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoAsocPackBuscar2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoAsocPackReceta As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoAsocPerfilSuplementos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoAsocPerfilSuplementosBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoAsocPerfilSuplementosBuscarAc As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoAsocSugerencias As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoAsocTipoMenu As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoAsocTratamiento As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoAsocTratamientoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoAsocTratamientoLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoAsocTratamientoMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents CodigoAuxLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoBarrasUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents COdigoBonoLabelLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CodigoProveedor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoTratamientoLabelLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CodPerfilSuplementos As CapaUtil.TellaNoGrid
    Friend WithEvents CodProveedor As CapaUtil.TellaNoGrid
    Friend WithEvents CodPvs As CapaUtil.TellaNoGrid
    Friend WithEvents CodSubTrf As CapaUtil.TellaNoGrid
    Friend WithEvents CodTrf As CapaUtil.TellaNoGrid
    Friend WithEvents CodTrfValLin As CapaUtil.TellaNoGrid
    Friend WithEvents Color_LetraUltraColorPicker As CapaUtil.TellaNoEditorColor
    Friend WithEvents Comentario_Tactil As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Comentario_TactilLabelLookup As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Comentario_TactilLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Comentario_TactilMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents Comentario_TipoEntrada1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Comentario_TipoEntrada1Label As System.Windows.Forms.Label
    Friend WithEvents Comentario_TipoEntrada2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Comentario_TipoEntrada2Label As System.Windows.Forms.Label
    Friend WithEvents Comentario_TipoEntrada3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Comentario_TipoEntrada3Label As System.Windows.Forms.Label
    Friend WithEvents ComentariosJalsavelnda As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ComentariosJalsavelndaLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ComentariosJalsavelndaMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents ComentariosSyleNex As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ComentariosSyleNexLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ComentariosSyleNexMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents ComisionLabel As System.Windows.Forms.Label
    Friend WithEvents ConceptoLabel As System.Windows.Forms.Label
    Friend WithEvents ConfirmarCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ConsumicionLabel As System.Windows.Forms.Label
    Friend WithEvents Control_Precios_Albaranes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CosteLabel As System.Windows.Forms.Label
    Friend WithEvents Coste_Manual As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Coste_ManualLabel As System.Windows.Forms.Label
    Friend WithEvents CostoFinalUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cuenta_PGC_Compras As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cuenta_PGC_Ventas As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DataGridLineasTarifasVenta As CapaUtil.TellaNoGrid
    Friend WithEvents Definicion1Label As System.Windows.Forms.Label
    Friend WithEvents Definicion2Label As System.Windows.Forms.Label
    Friend WithEvents Definicion3Label As System.Windows.Forms.Label
    Friend WithEvents DeptoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeptoMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents Descrip_CoccionUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descrip_ColorUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descrip_CorteUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descrip_Etiqueta_1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descrip_Etiqueta_2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descrip_Etiqueta_3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descrip_Etiqueta_4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descrip_Etiqueta_5 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descrip_Etiqueta_6 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descrip_PlatoUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descrip_SalsaUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Abrev_ProductoUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_AbreviadaUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Adicional As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Ampliada As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Ampliada2UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_CocinaUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_CombinadoLabel As System.Windows.Forms.Label
    Friend WithEvents Descripcion_CombinadoUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_DisplayUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Etiq_BalanzaUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Graf_Lin_1Label As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Graf_Lin_2Label As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Graf_Lin_3Label As System.Windows.Forms.Label
    Friend WithEvents Descripcion_ProductoUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Proporcion_1UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Proporcion_2Label As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Proporcion_2UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Proporcion_3UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Proporcion_4UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Proporcion_5UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Proporcion_6UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Proporcion_7UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Proporcion_8UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Proporcion_9UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_TeclaUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_TicketUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DescripcionAuxLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionCortaLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionExtraLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionLargaLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionTicketLabel As System.Windows.Forms.Label
    Friend WithEvents DescuentoLabel As System.Windows.Forms.Label
    Friend WithEvents DescuentoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DtoLabel As System.Windows.Forms.Label
    Friend WithEvents Dto1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dto1Label As System.Windows.Forms.Label
    Friend WithEvents Dto2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dto3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dto3Label As System.Windows.Forms.Label
    Friend WithEvents Dto4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dto4Label As System.Windows.Forms.Label
    Friend WithEvents Dto5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dto5Label As System.Windows.Forms.Label
    Friend WithEvents Dto_Rebajas_1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dto_Rebajas_1Label As System.Windows.Forms.Label
    Friend WithEvents Dto_Rebajas_2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dto_Rebajas_2Label As System.Windows.Forms.Label
    Friend WithEvents Dto_Rebajas_3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dto_Rebajas_3Label As System.Windows.Forms.Label
    Friend WithEvents Emitir_Etiqueta As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_CombinadoUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_2UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_3UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_4UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_5UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_6UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_7UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_8UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_9UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Articulo_Vendible_Gestion As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Articulo_Vendible_TPV As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_CombinadoUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Comisionable As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Comisionable2Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Confirmacion_Precio As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Confirmacion_Precio2Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Descripcion_Libre As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Descripcion_Libre2Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_EscandalladoUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Guardarropa As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_MenuUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_No_Avisar2Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_No_Avisar_Si_Precio_O_Uds_Cero As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_No_Imprimir_Ticket2Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_No_Imprimir_Ticket_Si_Cero As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_OcultoCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_OfertaUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Peso As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Peso2Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Precio_AbiertoUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_ProporcionUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Vendible As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Vendible2Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EstadoLabel As System.Windows.Forms.Label
    Friend WithEvents FamiliaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FamiliaLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FamiliaMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents FastFoodBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FastFoodMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents Fecha_Final_Oferta As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Fecha_Final_OfertaLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_Inicial_Oferta As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Fecha_Inicial_OfertaLabel As System.Windows.Forms.Label
    Friend WithEvents ForzarComentarioLibre_SyleNex As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GridControlAlergenos As CapaUtil.TellaNoGrid
    Friend WithEvents GridControlPerfilSuplementos As CapaUtil.TellaNoGrid
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxOferta5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxOfertasHOS As System.Windows.Forms.GroupBox
    Friend WithEvents Grupo1Label As System.Windows.Forms.Label
    Friend WithEvents Grupo2Label As System.Windows.Forms.Label
    Friend WithEvents GrupoOpcionesLabel As System.Windows.Forms.Label
    Friend WithEvents IGGridAlternativos As CapaUtil.TellaNoGrid
    Friend WithEvents IGGridCodigosAlternativos As CapaUtil.TellaNoGrid
    Friend WithEvents IGGridStockAlmacenes As CapaUtil.TellaNoGrid
    Friend WithEvents IGLineasTarifasPromociones As CapaUtil.TellaNoGrid
    Friend WithEvents IGPedidosPendientes As CapaUtil.TellaNoGrid
    Friend WithEvents IGTarifaCompras As CapaUtil.TellaNoGrid
    Friend WithEvents IGtarifaComprasOfertas As CapaUtil.TellaNoGrid
    Friend WithEvents Imagen1Label As System.Windows.Forms.Label
    Friend WithEvents Imagen2Label As System.Windows.Forms.Label
    Friend WithEvents ImporteLabel As System.Windows.Forms.Label
    Friend WithEvents Importe_CompraLabel As System.Windows.Forms.Label
    Friend WithEvents Importe_InicialLabel As System.Windows.Forms.Label
    Friend WithEvents Importe_InicialTellaNoLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Importe_Regalar_Y_PuntosUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Impresora_CocinaUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents ImpuestoLabel As System.Windows.Forms.Label
    Friend WithEvents ImpuestoIncluido1Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ImpuestoIncluido2Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ImpuestoIncluido3Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ImpuestoIncluido4Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ImpuestoIncluido5Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents IncidenciaUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents IncluirCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents Info_Adicional_1UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Info_Adicional_2UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Info_Adicional_3UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Info_Adicional_4UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Info_Adicional_5UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents InfoExtraLabel As System.Windows.Forms.Label
    Friend WithEvents InfoExtra2Label As System.Windows.Forms.Label
    Friend WithEvents IVABuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents IVALookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents IVAMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents IVA2Buscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents IVA2Mto As CapaUtil.TellaNoBotonMto
    Friend WithEvents IVA_2LabelLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents IVAVBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents IVAVLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents IVAVMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents IxverencionesLabel As System.Windows.Forms.Label
    Friend WithEvents Ixverenciones2Label As System.Windows.Forms.Label
    Friend WithEvents KeyWords As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Precio_Por_Unidad As System.Windows.Forms.Label
    Friend WithEvents Lbl_Precio_Por_Unidad_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Precio_Por_Unidad_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Precio_Por_Unidad_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Precio_Por_Unidad_4 As System.Windows.Forms.Label
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents LblRegimenIVA_Forzado As System.Windows.Forms.Label
    Friend WithEvents LblRegimenIVA_ForzadoDos As System.Windows.Forms.Label
    Friend WithEvents Libre1 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Lkp_Lote_Trazabilidad_Perfil As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents MarcaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MargenLabel As System.Windows.Forms.Label
    Friend WithEvents Maximo_Articulos_CombinadoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents MensajeLabel As System.Windows.Forms.Label
    Friend WithEvents Modelo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ModeloLabel As System.Windows.Forms.Label
    Friend WithEvents Modo1Label As System.Windows.Forms.Label
    Friend WithEvents Modo2Label As System.Windows.Forms.Label
    Friend WithEvents Modo_VentaUltraCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents ModoOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents Motivo_Bloqueo_Compras As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Motivo_Bloqueo_ComprasLabel As System.Windows.Forms.Label
    Friend WithEvents Motivo_Bloqueo_VentasLabel As System.Windows.Forms.Label
    Friend WithEvents Mto_Lote_Trazabilidad_Perfil As CapaUtil.TellaNoBotonMto
    Friend WithEvents MtoConfigGuardarropa As CapaUtil.TellaNoBotonMto
    Friend WithEvents MtoIVA_Venta As CapaUtil.TellaNoBotonMto
    Friend WithEvents MtoMarca As CapaUtil.TellaNoBotonMto
    Friend WithEvents MtoTemporada As CapaUtil.TellaNoBotonMto
    Friend WithEvents MtoTipoArticulo As CapaUtil.TellaNoBotonMto
    Friend WithEvents Multiplo_RedondeoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents NO_VenderComoInvitacion As CapaUtil.TellaNoEditorCheck
    Friend WithEvents NoAplicarCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Nombre1Label As System.Windows.Forms.Label
    Friend WithEvents Nombre2Label As System.Windows.Forms.Label
    Friend WithEvents Nombre_Definicion1Label As System.Windows.Forms.Label
    Friend WithEvents Nombre_DefinicionTyC_1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_DefinicionTyC_2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_DefinicionTyC_3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_Proveedor_HabitualUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nota1Label As System.Windows.Forms.Label
    Friend WithEvents Nota2Label As System.Windows.Forms.Label
    Friend WithEvents NOUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Num_Impresiones_Guardarropa As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents NumeroLabel As System.Windows.Forms.Label
    Friend WithEvents Numero_Consumiciones_Entrada As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Numero_Consumiciones_EntradaLabel As System.Windows.Forms.Label
    Friend WithEvents Numero_Prendas As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Numero_PrendasLabel As System.Windows.Forms.Label
    Friend WithEvents Numero_VisibleUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Obligatoriedad_CombinadoUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents ObservacionesLabel As System.Windows.Forms.Label
    Friend WithEvents Observaciones_FacturLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta1_Dto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta1_DtoLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta1_Precio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta1_PrecioLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Cada_x_Uds As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta2_Cada_x_UdsLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Cada_x_UdsHOSLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Dep_Regalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta2_Dep_RegaloBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Oferta2_Dep_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Dep_RegaloHOSLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Dep_RegaloLookupLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Oferta2_Descrip_Regalo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Oferta2_Descrip_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Descrip_RegaloHOSLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Plu_Regalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta2_Plu_RegaloBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Oferta2_Plu_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_Plu_RegaloLookupLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Oferta2_x_Uds_Regalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta2_x_Uds_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta2_x_Uds_RegaloHOSLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta3_Precio_Primeras As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta3_Precio_Siguientes As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta3_Precio_SiguientesLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta3_Primeras_x_Uds As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta3_Primeras_x_UdsLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta3_Siguientes_x_Uds As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta3_Siguientes_x_UdsLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta3_TipoPrecio_Primeras As CapaUtil.TellaNoEditorOption
    Friend WithEvents Oferta4_Cada_x_Uds As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta4_Cada_x_UdsLabel As System.Windows.Forms.Label
    Friend WithEvents Oferta4_Precio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Cantidad_1Label As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Cantidad_3Label As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Cantidad_4Label As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Descuento_1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Descuento_1Label As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Descuento_2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Descuento_3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Descuento_3Label As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Descuento_4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Descuento_4Label As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Desde_x_Uds_1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Desde_x_Uds_2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Desde_x_Uds_3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Desde_x_Uds_4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Hasta_x_Uds_1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Hasta_x_Uds_2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Hasta_x_Uds_3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Hasta_x_Uds_4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Importe_1Label As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Importe_3Label As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Importe_4Label As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Precio_1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Precio_1Label As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Precio_2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Precio_3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Precio_3Label As System.Windows.Forms.Label
    Friend WithEvents Oferta5_Precio_4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta5_Precio_4Label As System.Windows.Forms.Label
    Friend WithEvents Oferta6_Activa As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Oferta6_Cada_x_Uds As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta6_Descrip_Regalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta6_Plu_Regalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Oferta6_x_Uds_Regalo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Opcion_Impresion_Consumiciones As CapaUtil.TellaNoEditorOption
    Friend WithEvents Opcion_Impresion_Entradas As CapaUtil.TellaNoEditorOption
    Friend WithEvents OrdenLabel As System.Windows.Forms.Label
    Friend WithEvents PackMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents PackMto2 As CapaUtil.TellaNoBotonMto
    Friend WithEvents Pantalla1Label As System.Windows.Forms.Label
    Friend WithEvents Pantalla2Label As System.Windows.Forms.Label
    Friend WithEvents Pantalla3Label As System.Windows.Forms.Label
    Friend WithEvents PantallaOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents PApoyo_Tactil_SetaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PApoyo_Tactil_SetaLabelLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PApoyo_Tactil_SetaMantenimiento As CapaUtil.TellaNoBotonMto
    Friend WithEvents PApoyo_Tactil_SetaMaxiPantalla As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PedidoLabel As System.Windows.Forms.Label
    Friend WithEvents Pedir_Relaciones_Publicas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PedirComentarioCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents PedirDatoCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Perfil_ComentariosUltraCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Perfil_SuplementosUltraCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents PerfilComentarios_Jalsavelnda As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PerfilComentarios_SyleNex As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PerfilSuplementosMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents PerfilSuplementos_Jalsavelnda As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PerfilSuplementosMtoAc As CapaUtil.TellaNoBotonMto
    Friend WithEvents PesoLabel As System.Windows.Forms.Label
    Friend WithEvents PLU_Descontar_Proporcion_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PLU_Descontar_Proporcion_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PLU_Descontar_Proporcion_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PLU_Descontar_Proporcion_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PLU_Descontar_Proporcion_6UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PLU_Descontar_Proporcion_7UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PLU_Descontar_Proporcion_8UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PLU_Descontar_Proporcion_9UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PMCLabel As System.Windows.Forms.Label
    Friend WithEvents Por_Comision1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Por_Comision1Label As System.Windows.Forms.Label
    Friend WithEvents Por_Comision1Label1 As System.Windows.Forms.Label
    Friend WithEvents Por_Comision1UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Por_Comision2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Por_Comision2Label As System.Windows.Forms.Label
    Friend WithEvents Por_Comision2Label1 As System.Windows.Forms.Label
    Friend WithEvents Por_Comision2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Por_Comision3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Por_Comision3Label As System.Windows.Forms.Label
    Friend WithEvents Por_Comision3Label1 As System.Windows.Forms.Label
    Friend WithEvents Por_Comision3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Por_Comision4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Por_Comision4Label As System.Windows.Forms.Label
    Friend WithEvents Por_Comision4Label1 As System.Windows.Forms.Label
    Friend WithEvents Por_Comision4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Por_Comision5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Por_Comision5Label As System.Windows.Forms.Label
    Friend WithEvents Por_Comision5Label1 As System.Windows.Forms.Label
    Friend WithEvents Por_Comision5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Por_Increm_Precio_1Label As System.Windows.Forms.Label
    Friend WithEvents Por_Increm_Precio_2Label As System.Windows.Forms.Label
    Friend WithEvents Por_Increm_Precio_3Label As System.Windows.Forms.Label
    Friend WithEvents Por_Increm_Precio_4Label As System.Windows.Forms.Label
    Friend WithEvents Por_Increm_Precio_5Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Modificable As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Precio_ModificableTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Precio_Rebajas_1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Rebajas_1Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Rebajas_2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Rebajas_2Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Rebajas_3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Rebajas_3Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Ud_SuperiorUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Venta_Ud_SuperiorLabel As System.Windows.Forms.Label
    Friend WithEvents PrecioTarifa1Label As System.Windows.Forms.Label
    Friend WithEvents PrecioTarifa10Label As System.Windows.Forms.Label
    Friend WithEvents PrecioTarifa11Label As System.Windows.Forms.Label
    Friend WithEvents PrecioTarifa12Label As System.Windows.Forms.Label
    Friend WithEvents PrecioTarifa2Label As System.Windows.Forms.Label
    Friend WithEvents PrecioTarifa3Label As System.Windows.Forms.Label
    Friend WithEvents PrecioTarifa4Label As System.Windows.Forms.Label
    Friend WithEvents PrecioTarifa5Label As System.Windows.Forms.Label
    Friend WithEvents PrecioTarifa6Label As System.Windows.Forms.Label
    Friend WithEvents PrecioTarifa7Label As System.Windows.Forms.Label
    Friend WithEvents PrecioTarifa8Label As System.Windows.Forms.Label
    Friend WithEvents PrecioTarifa9Label As System.Windows.Forms.Label
    Friend WithEvents Prefijo_Texto_Oferta As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PriraRex As CapaUtil.TellaNoBotonMto
    Friend WithEvents Producto_Outlet As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Producto_Servicio As CapaUtil.TellaNoEditorOption
    Friend WithEvents Producto_Servicio2 As CapaUtil.TellaNoEditorOption
    Friend WithEvents PromocionUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Proporcion_Ud_SuperiorUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ProporcionesLabel As System.Windows.Forms.Label
    Friend WithEvents ProveedorBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ProveedorLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ProveedorMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents Proveedor_HabitualUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PuntosLabel As System.Windows.Forms.Label
    Friend WithEvents Puntos1Label As System.Windows.Forms.Label
    Friend WithEvents Puntos_CanjeUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Puntos_ExtraLabel As System.Windows.Forms.Label
    Friend WithEvents Puntos_Necesarios_Articulo_RegaloLabel As System.Windows.Forms.Label
    Friend WithEvents Puntos_Regalar_Y_PuntosLabel As System.Windows.Forms.Label
    Friend WithEvents Puntos_Regalar_Y_PuntosUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Puntos_RegalarUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PuntosRegaloLabel As System.Windows.Forms.Label
    Friend WithEvents PuntoVerde_Importe As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PuntoVerde_ImporteLabel As System.Windows.Forms.Label
    Friend WithEvents PuntoVerde_Importe2Label As System.Windows.Forms.Label
    Friend WithEvents PuntoVerde_IncluirEnElPrecio As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PuntoVerde_Por_Importe_Porcentaje As CapaUtil.TellaNoEditorOption
    Friend WithEvents PuntoVerde_Porcentaje As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1Label As System.Windows.Forms.Label
    Friend WithEvents PVP1_CombinadoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_2Label As System.Windows.Forms.Label
    Friend WithEvents PVP1_Proporcion_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_6UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_7UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_8UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_9UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Suplemento_CombinadoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1SinIVAUltraMaskedEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2Label As System.Windows.Forms.Label
    Friend WithEvents PVP2_CombinadoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_6UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_7UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_8UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_9UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Suplemento_CombinadoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3Label As System.Windows.Forms.Label
    Friend WithEvents PVP3_CombinadoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3_Proporcion_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3_Proporcion_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3_Proporcion_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3_Proporcion_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3_Proporcion_6UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3_Proporcion_7UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3_Proporcion_8UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3_Proporcion_9UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3_Suplemento_CombinadoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4Label As System.Windows.Forms.Label
    Friend WithEvents PVP4_CombinadoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4_Proporcion_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4_Proporcion_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4_Proporcion_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4_Proporcion_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4_Proporcion_6UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4_Proporcion_7UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4_Proporcion_8UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4_Proporcion_9UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4_Suplemento_CombinadoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5Label As System.Windows.Forms.Label
    Friend WithEvents PVP5_CombinadoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5_Proporcion_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5_Proporcion_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5_Proporcion_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5_Proporcion_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5_Proporcion_6UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5_Proporcion_7UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5_Proporcion_8UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5_Proporcion_9UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5_Suplemento_CombinadoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Rango1Label As System.Windows.Forms.Label
    Friend WithEvents Rango2Label As System.Windows.Forms.Label
    Friend WithEvents ReferenciaLabel As System.Windows.Forms.Label
    Friend WithEvents RubricaUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RutaGrafico_SyleNexTellaNoLabelAsociado As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SDO_Aplicar_x_Unidades As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SDO_Aplicar_x_UnidadesLabel As System.Windows.Forms.Label
    Friend WithEvents SDO_Depar_Aplicar As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SDO_Depar_AplicarBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SDO_Depar_AplicarLabelLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SDO_Depar_Aplicar_Promo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SDO_Depar_Aplicar_PromoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SDO_Depar_Aplicar_PromoLookupLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SDO_Depar_AplicarMantenimiento As CapaUtil.TellaNoBotonMto
    Friend WithEvents SDO_Desc_Texto_Oferta As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SDO_Desc_Texto_OfertaLabel As System.Windows.Forms.Label
    Friend WithEvents SDO_Plu_Aplicar As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SDO_Por_Cada_Unidad As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SDO_Por_Cada_UnidadLabel As System.Windows.Forms.Label
    Friend WithEvents SDO_Tipo_Aplicar As CapaUtil.TellaNoEditorOption
    Friend WithEvents SDO_Tipo_Precio_Aplicar As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SDO_Tipo_Precio_AplicarLabel As System.Windows.Forms.Label
    Friend WithEvents SDODEptoMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents SubfamBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SubFamiliaLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SugerenciasMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents Sumar_Restar_AlFinal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Sumar_Restar_AlFinalLabel As System.Windows.Forms.Label
    Friend WithEvents TaraLabel As System.Windows.Forms.Label
    Friend WithEvents Tarifa1Label As System.Windows.Forms.Label
    Friend WithEvents Tarifa2Label As System.Windows.Forms.Label
    Friend WithEvents Tarifa4Label As System.Windows.Forms.Label
    Friend WithEvents TellaNoPAFN As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TellaNoPMP As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TellaNoPMS As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TellaNoTCU As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TellaNoUCUPC As CapaUtil.TellaNoLabelFormat
    Friend WithEvents tellanoVariaciones2Grid As CapaUtil.TellaNoGrid
    Friend WithEvents tellanoVariaciones3Grid As CapaUtil.TellaNoGrid
    Friend WithEvents tellanoVariacionesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Temporada As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TemporadaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TemporadaLabelLookup As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TextoUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Tipo1Label As System.Windows.Forms.Label
    Friend WithEvents Tipo2Label As System.Windows.Forms.Label
    Friend WithEvents Tipo_Asociacion_CombinadoUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents Tipo_CosteUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents Tipo_Envase_UnidadUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Tipo_Impresion_CocinaUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents Tipo_Oferta_Activa As CapaUtil.TellaNoEditorOption
    Friend WithEvents Tipo_Oferta_ActivaHOS As CapaUtil.TellaNoEditorOption
    Friend WithEvents Tipo_Precio_Consumicion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Tipo_Precio_ConsumicionLabel As System.Windows.Forms.Label
    Friend WithEvents Tipo_RedondeoUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents Tipo_ServicioUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents TipoImpuesto1Label As System.Windows.Forms.Label
    Friend WithEvents TipoImpuesto2Label As System.Windows.Forms.Label
    Friend WithEvents TipoMenuBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TipoMenuMto As CapaUtil.TellaNoBotonMto
    Friend WithEvents TipoPrecioLabel As System.Windows.Forms.Label
    Friend WithEvents TipoProductoLabel As System.Windows.Forms.Label
    Friend WithEvents TipoProducto2Label As System.Windows.Forms.Label
    Friend WithEvents TipoVentaLabel As System.Windows.Forms.Label
    Friend WithEvents TituloOferta1Label As System.Windows.Forms.Label
    Friend WithEvents TituloOferta2Label As System.Windows.Forms.Label
    Friend WithEvents TituloOferta2HOSLabel As System.Windows.Forms.Label
    Friend WithEvents TituloOferta3Label As System.Windows.Forms.Label
    Friend WithEvents TituloOferta4Label As System.Windows.Forms.Label
    Friend WithEvents Total_Escandallo_A_UPCCMtoLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Trazabilidad_TPV_TellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents UbicacionLabel As System.Windows.Forms.Label
    Friend WithEvents UdsLabel As System.Windows.Forms.Label
    Friend WithEvents Uds_CompraLabel As System.Windows.Forms.Label
    Friend WithEvents Uds_EscandalladasLabel As System.Windows.Forms.Label
    Friend WithEvents Uds_VentaLabel As System.Windows.Forms.Label
    Friend WithEvents ULote_Trazabilidad_Origen As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidades1Label As System.Windows.Forms.Label
    Friend WithEvents Unidades2Label As System.Windows.Forms.Label
    Friend WithEvents Unidades3Label As System.Windows.Forms.Label
    Friend WithEvents Unidades_EnvaseUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidades_MinimasUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Unidades_MultiploUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents UPCCMtoLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Updated_PPV As CapaUtil.TellaNoEditorCheck
    Friend WithEvents WebLabel As System.Windows.Forms.Label
    Friend WithEvents DsArticulos As CapaDatos.DsArticulos
    Friend WithEvents ArticulosBindingSource As System.Windows.Forms.BindingSource

#Region " Variables "

    ''' <summary>
    ''' The article being edited: the maintenance object the form reads, saves and pushes to the
    ''' terminal profiles.
    ''' </summary>
    Private Articulo As New CapaDatosProcesos.ArticuloMantenimiento(True, True, True, True, True, True, True, True, True, True, True)
    ''' <summary>
    ''' True when the form edits the article's language texts only: the barcode and kitchen
    ''' description are then not registered.
    ''' </summary>
    Public EsIdioma As Boolean

    ' Price restrictions shared by the price editors of each section (sale prices, proportions,
    ' combined, supplement and size-colour prices).
    Private RestriccionPVP As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)
    Private RestriccionPVP_Combinado As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)
    Private RestriccionPVP_Proporcion_2 As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)
    Private RestriccionPVP_Proporcion_3 As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)
    Private RestriccionPVP_Proporcion_4 As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)
    Private RestriccionPVP_Proporcion_5 As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)
    Private RestriccionPVP_Proporcion_6 As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)
    Private RestriccionPVP_Proporcion_7 As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)
    Private RestriccionPVP_Proporcion_8 As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)
    Private RestriccionPVP_Proporcion_9 As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)
    Private RestriccionPVP_Suplemento_Combinado As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)
    Private RestriccionPVP_TyC As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Precio)

#End Region

End Class
