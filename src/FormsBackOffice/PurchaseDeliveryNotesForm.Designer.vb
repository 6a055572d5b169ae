<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchaseDeliveryNotesForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
		Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AlbaranesC_Cabecera", -1)
		Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
		Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
		Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Proveedor")
		Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nom_Proveedor")
		Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
		Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Entrega")
		Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Alba_Proveedor")
		Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Almacen")
		Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Albaran")
		Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA_Exento")
		Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_1")
		Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_1")
		Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_1")
		Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_1")
		Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_1")
		Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_1")
		Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_2")
		Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_2")
		Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_2")
		Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_2")
		Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_2")
		Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_2")
		Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_3")
		Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_3")
		Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_3")
		Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_3")
		Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_3")
		Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_3")
		Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_4")
		Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_4")
		Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_4")
		Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_4")
		Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_4")
		Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_4")
		Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_5")
		Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_5")
		Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_5")
		Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_5")
		Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_5")
		Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_5")
		Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base")
		Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA")
		Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE")
		Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Albaran")
		Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Traspasado")
		Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Factura")
		Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Factura")
		Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
		Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_FRA_Proveedor")
		Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_FRA_Proveedor")
		Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_Comunicaciones")
		Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Trasp_Comunic")
		Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tiene_RE")
		Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioCosteActualizar")
		Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Lineas_AlbaranesC_Cabecera")
		Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Lineas_AlbaranesC_Cabecera", 0)
		Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
		Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
		Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
		Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
		Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Articulo")
		Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
		Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
		Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
		Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto")
		Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
		Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regaladas")
		Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA")
		Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA")
		Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE")
		Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
		Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Pedido")
		Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lin_Pedido")
		Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
		Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Proveedor")
		Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Almacen")
		Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Coeficiente")
		Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
		Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Lote")
		Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Caducidad")
		Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
		Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Trasp_Orig")
		Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regalo_Trasp_Orig")
		Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Lote_Trazabilidad")
		Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVerde")
		Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
		Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
		Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
		Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
		Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Articulo")
		Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Actual")
		Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioCosteActualizar")
		Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Sublineas_AlbaranesC_Lineas")
		Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Sublineas_TyC_AlbaranesC_Lineas")
		Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Sublineas_AlbaranesC_Lineas", 1)
		Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
		Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
		Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
		Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
		Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
		Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
		Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
		Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Sublineas_TyC_AlbaranesC_Lineas", 1)
		Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
		Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
		Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
		Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
		Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
		Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
		Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
		Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
		Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
		Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.Panel2 = New System.Windows.Forms.Panel()
		Me.Leer = New CapaUtil.TellaNoBotonSinFoco()
		Me.Funcion6 = New CapaUtil.TellaNoBotonSinFoco()
		Me.SerieFin = New System.Windows.Forms.Label()
		Me.SerieIni = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.BuscarSerieIni = New CapaUtil.TellaNoBotonClick()
		Me.LblSerieIni = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.BuscarSerieFin = New CapaUtil.TellaNoBotonClick()
		Me.LblSerieFin = New System.Windows.Forms.Label()
		Me.TipoIni = New CapaUtil.TellaNoEditorNumerico()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.BuscarTipoIni = New CapaUtil.TellaNoBotonClick()
		Me.LblTipoIni = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.FechaFinal = New CapaUtil.TellaNoEditorFecha()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.FechaInicial = New CapaUtil.TellaNoEditorFecha()
		Me.Grid = New CapaUtil.TellaNoGrid()
		Me.AlbaranesCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.AlbaranesDataSet = New CapaDatos_Stocks.DsAlbaranesC()
		Me.TipoFin = New CapaUtil.TellaNoEditorNumerico()
		Me.Label23 = New System.Windows.Forms.Label()
		Me.BuscarTipoFin = New CapaUtil.TellaNoBotonClick()
		Me.LblTipoFin = New System.Windows.Forms.Label()
		Me.PanelPpal.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.Panel2.SuspendLayout()
		CType(Me.TipoIni, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.FechaFinal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AlbaranesCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AlbaranesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TipoFin, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'PanelPpal
		'
		Me.PanelPpal.Controls.Add(Me.Panel1)
		Me.PanelPpal.Size = New System.Drawing.Size(916, 686)
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.White
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.Controls.Add(Me.Panel2)
		Me.Panel1.Controls.Add(Me.SerieFin)
		Me.Panel1.Controls.Add(Me.SerieIni)
		Me.Panel1.Controls.Add(Me.Label3)
		Me.Panel1.Controls.Add(Me.BuscarSerieIni)
		Me.Panel1.Controls.Add(Me.LblSerieIni)
		Me.Panel1.Controls.Add(Me.Label5)
		Me.Panel1.Controls.Add(Me.BuscarSerieFin)
		Me.Panel1.Controls.Add(Me.LblSerieFin)
		Me.Panel1.Controls.Add(Me.TipoIni)
		Me.Panel1.Controls.Add(Me.Label8)
		Me.Panel1.Controls.Add(Me.BuscarTipoIni)
		Me.Panel1.Controls.Add(Me.LblTipoIni)
		Me.Panel1.Controls.Add(Me.Label2)
		Me.Panel1.Controls.Add(Me.FechaFinal)
		Me.Panel1.Controls.Add(Me.Label7)
		Me.Panel1.Controls.Add(Me.FechaInicial)
		Me.Panel1.Controls.Add(Me.Grid)
		Me.Panel1.Controls.Add(Me.TipoFin)
		Me.Panel1.Controls.Add(Me.Label23)
		Me.Panel1.Controls.Add(Me.BuscarTipoFin)
		Me.Panel1.Controls.Add(Me.LblTipoFin)
		Me.Panel1.Location = New System.Drawing.Point(8, 7)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(901, 671)
		Me.Panel1.TabIndex = 23
		'
		'Panel2
		'
		Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
		Me.Panel2.Controls.Add(Me.Leer)
		Me.Panel2.Controls.Add(Me.Funcion6)
		Me.Panel2.Location = New System.Drawing.Point(728, -1)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(172, 132)
		Me.Panel2.TabIndex = 409
		'
		'Leer
		'
		Me.Leer.Appearance = Appearance1
		Me.Leer.BackColor = System.Drawing.Color.Transparent
		Me.Leer.ConHover = True
		Me.Leer.DialogResult = System.Windows.Forms.DialogResult.None
		Me.Leer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Leer.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
		Me.Leer.Image = Nothing
		Me.Leer.Location = New System.Drawing.Point(23, 17)
		Me.Leer.Name = "Leer"
		Me.Leer.PressedAppearance = Appearance1
		Me.Leer.Size = New System.Drawing.Size(127, 42)
		Me.Leer.TabIndex = 83
		Me.Leer.Text = "Leer"
		Me.Leer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Leer.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
		'
		'Funcion6
		'
		Me.Funcion6.Appearance = Appearance2
		Me.Funcion6.BackColor = System.Drawing.Color.Transparent
		Me.Funcion6.ConHover = True
		Me.Funcion6.DialogResult = System.Windows.Forms.DialogResult.None
		Me.Funcion6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Funcion6.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
		Me.Funcion6.Image = Nothing
		Me.Funcion6.Location = New System.Drawing.Point(23, 73)
		Me.Funcion6.Name = "Funcion6"
		Me.Funcion6.PressedAppearance = Appearance2
		Me.Funcion6.Size = New System.Drawing.Size(127, 42)
		Me.Funcion6.TabIndex = 82
		Me.Funcion6.Text = "Salir"
		Me.Funcion6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Funcion6.VerBotonComo = CType(3, CapaUtil.TellaNoBotonSinFoco.TipoBoton)
		'
		'SerieFin
		'
		Me.SerieFin.BackColor = System.Drawing.Color.WhiteSmoke
		Me.SerieFin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.SerieFin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.SerieFin.Location = New System.Drawing.Point(388, 54)
		Me.SerieFin.Name = "SerieFin"
		Me.SerieFin.Size = New System.Drawing.Size(67, 22)
		Me.SerieFin.TabIndex = 408
		Me.SerieFin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SerieIni
		'
		Me.SerieIni.BackColor = System.Drawing.Color.WhiteSmoke
		Me.SerieIni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.SerieIni.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.SerieIni.Location = New System.Drawing.Point(388, 19)
		Me.SerieIni.Name = "SerieIni"
		Me.SerieIni.Size = New System.Drawing.Size(67, 22)
		Me.SerieIni.TabIndex = 407
		Me.SerieIni.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(297, 23)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(73, 15)
		Me.Label3.TabIndex = 98
		Me.Label3.Text = "Serie Inicial"
		'
		'BuscarSerieIni
		'
		Me.BuscarSerieIni.BackColor = System.Drawing.Color.Transparent
		Me.BuscarSerieIni.CausesValidation = False
		Me.BuscarSerieIni.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BuscarSerieIni.Location = New System.Drawing.Point(461, 19)
		Me.BuscarSerieIni.Name = "BuscarSerieIni"
		Me.BuscarSerieIni.Size = New System.Drawing.Size(43, 22)
		Me.BuscarSerieIni.TabIndex = 99
		Me.BuscarSerieIni.TabStop = False
		Me.BuscarSerieIni.Text = ". . ."
		Me.BuscarSerieIni.UseVisualStyleBackColor = True
		'
		'LblSerieIni
		'
		Me.LblSerieIni.BackColor = System.Drawing.Color.WhiteSmoke
		Me.LblSerieIni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.LblSerieIni.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.LblSerieIni.Location = New System.Drawing.Point(510, 19)
		Me.LblSerieIni.Name = "LblSerieIni"
		Me.LblSerieIni.Size = New System.Drawing.Size(212, 22)
		Me.LblSerieIni.TabIndex = 100
		Me.LblSerieIni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(297, 58)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(66, 15)
		Me.Label5.TabIndex = 94
		Me.Label5.Text = "Serie Final"
		'
		'BuscarSerieFin
		'
		Me.BuscarSerieFin.BackColor = System.Drawing.Color.Transparent
		Me.BuscarSerieFin.CausesValidation = False
		Me.BuscarSerieFin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BuscarSerieFin.Location = New System.Drawing.Point(461, 54)
		Me.BuscarSerieFin.Name = "BuscarSerieFin"
		Me.BuscarSerieFin.Size = New System.Drawing.Size(43, 22)
		Me.BuscarSerieFin.TabIndex = 95
		Me.BuscarSerieFin.TabStop = False
		Me.BuscarSerieFin.Text = ". . ."
		Me.BuscarSerieFin.UseVisualStyleBackColor = True
		'
		'LblSerieFin
		'
		Me.LblSerieFin.BackColor = System.Drawing.Color.WhiteSmoke
		Me.LblSerieFin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.LblSerieFin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.LblSerieFin.Location = New System.Drawing.Point(510, 54)
		Me.LblSerieFin.Name = "LblSerieFin"
		Me.LblSerieFin.Size = New System.Drawing.Size(212, 22)
		Me.LblSerieFin.TabIndex = 96
		Me.LblSerieFin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'TipoIni
		'
		Me.TipoIni.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TipoIni.Location = New System.Drawing.Point(136, 94)
		Me.TipoIni.Name = "TipoIni"
		Me.TipoIni.Size = New System.Drawing.Size(54, 22)
		Me.TipoIni.TabIndex = 89
		Me.TipoIni.Value = Nothing
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.Location = New System.Drawing.Point(11, 98)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(114, 15)
		Me.Label8.TabIndex = 90
		Me.Label8.Text = "Tipo Albaran Inicial"
		'
		'BuscarTipoIni
		'
		Me.BuscarTipoIni.BackColor = System.Drawing.Color.Transparent
		Me.BuscarTipoIni.CausesValidation = False
		Me.BuscarTipoIni.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BuscarTipoIni.Location = New System.Drawing.Point(196, 94)
		Me.BuscarTipoIni.Name = "BuscarTipoIni"
		Me.BuscarTipoIni.Size = New System.Drawing.Size(43, 22)
		Me.BuscarTipoIni.TabIndex = 91
		Me.BuscarTipoIni.TabStop = False
		Me.BuscarTipoIni.Text = ". . ."
		Me.BuscarTipoIni.UseVisualStyleBackColor = True
		'
		'LblTipoIni
		'
		Me.LblTipoIni.BackColor = System.Drawing.Color.WhiteSmoke
		Me.LblTipoIni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.LblTipoIni.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.LblTipoIni.Location = New System.Drawing.Point(245, 94)
		Me.LblTipoIni.Name = "LblTipoIni"
		Me.LblTipoIni.Size = New System.Drawing.Size(117, 22)
		Me.LblTipoIni.TabIndex = 92
		Me.LblTipoIni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(11, 58)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(70, 15)
		Me.Label2.TabIndex = 87
		Me.Label2.Text = "Fecha Final"
		'
		'FechaFinal
		'
		Appearance3.BackColor = System.Drawing.Color.White
		Appearance3.BackColorDisabled = System.Drawing.Color.White
		Me.FechaFinal.Appearance = Appearance3
		Me.FechaFinal.DataFilter = ZFiltroGridFecha1
		Me.FechaFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.FechaFinal.Location = New System.Drawing.Point(136, 54)
		Me.FechaFinal.Name = "FechaFinal"
		Me.FechaFinal.Size = New System.Drawing.Size(102, 22)
		Me.FechaFinal.TabIndex = 85
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(12, 23)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(77, 15)
		Me.Label7.TabIndex = 86
		Me.Label7.Text = "Fecha Inicial"
		'
		'FechaInicial
		'
		Appearance4.BackColor = System.Drawing.Color.White
		Appearance4.BackColorDisabled = System.Drawing.Color.White
		Me.FechaInicial.Appearance = Appearance4
		Me.FechaInicial.DataFilter = ZFiltroGridFecha2
		Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.FechaInicial.Location = New System.Drawing.Point(136, 19)
		Me.FechaInicial.Name = "FechaInicial"
		Me.FechaInicial.Size = New System.Drawing.Size(102, 22)
		Me.FechaInicial.TabIndex = 84
		'
		'Grid
		'
		Me.Grid.ArribaAbajo = False
		Me.Grid.AsignarLayoutEdicion = False
		Me.Grid.AsignarLayoutLectura = True
		Me.Grid.BloquearEdicion = False
		Me.Grid.DataSource = Me.AlbaranesCBindingSource
		UltraGridColumn1.Header.VisiblePosition = 0
		UltraGridColumn2.Header.VisiblePosition = 1
		UltraGridColumn3.Header.VisiblePosition = 2
		UltraGridColumn4.Header.VisiblePosition = 3
		UltraGridColumn5.Header.VisiblePosition = 4
		UltraGridColumn6.Header.VisiblePosition = 5
		UltraGridColumn7.Header.VisiblePosition = 6
		UltraGridColumn8.Header.VisiblePosition = 7
		UltraGridColumn9.Header.VisiblePosition = 8
		UltraGridColumn10.Header.VisiblePosition = 9
		UltraGridColumn11.Header.VisiblePosition = 10
		UltraGridColumn12.Header.VisiblePosition = 11
		UltraGridColumn13.Header.VisiblePosition = 12
		UltraGridColumn14.Header.VisiblePosition = 13
		UltraGridColumn15.Header.VisiblePosition = 14
		UltraGridColumn16.Header.VisiblePosition = 15
		UltraGridColumn17.Header.VisiblePosition = 16
		UltraGridColumn18.Header.VisiblePosition = 17
		UltraGridColumn19.Header.VisiblePosition = 18
		UltraGridColumn20.Header.VisiblePosition = 19
		UltraGridColumn21.Header.VisiblePosition = 20
		UltraGridColumn22.Header.VisiblePosition = 21
		UltraGridColumn23.Header.VisiblePosition = 22
		UltraGridColumn24.Header.VisiblePosition = 23
		UltraGridColumn25.Header.VisiblePosition = 24
		UltraGridColumn26.Header.VisiblePosition = 25
		UltraGridColumn27.Header.VisiblePosition = 26
		UltraGridColumn28.Header.VisiblePosition = 27
		UltraGridColumn29.Header.VisiblePosition = 28
		UltraGridColumn30.Header.VisiblePosition = 29
		UltraGridColumn31.Header.VisiblePosition = 30
		UltraGridColumn32.Header.VisiblePosition = 31
		UltraGridColumn33.Header.VisiblePosition = 32
		UltraGridColumn34.Header.VisiblePosition = 33
		UltraGridColumn35.Header.VisiblePosition = 34
		UltraGridColumn36.Header.VisiblePosition = 35
		UltraGridColumn37.Header.VisiblePosition = 36
		UltraGridColumn38.Header.VisiblePosition = 37
		UltraGridColumn39.Header.VisiblePosition = 38
		UltraGridColumn40.Header.VisiblePosition = 39
		UltraGridColumn41.Header.VisiblePosition = 40
		UltraGridColumn42.Header.VisiblePosition = 41
		UltraGridColumn43.Header.VisiblePosition = 42
		UltraGridColumn44.Header.VisiblePosition = 43
		UltraGridColumn45.Header.VisiblePosition = 44
		UltraGridColumn46.Header.VisiblePosition = 45
		UltraGridColumn47.Header.VisiblePosition = 46
		UltraGridColumn48.Header.VisiblePosition = 47
		UltraGridColumn49.Header.VisiblePosition = 48
		UltraGridColumn50.Header.VisiblePosition = 49
		UltraGridColumn51.Header.VisiblePosition = 50
		UltraGridColumn52.Header.VisiblePosition = 51
		UltraGridColumn53.Header.VisiblePosition = 52
		UltraGridColumn54.Header.VisiblePosition = 53
		UltraGridColumn55.Header.VisiblePosition = 54
		UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55})
		UltraGridBand1.SummaryFooterCaption = "TOTALES ..."
		UltraGridBand1.UseRowLayout = True
		UltraGridColumn56.Header.VisiblePosition = 0
		UltraGridColumn57.Header.VisiblePosition = 1
		UltraGridColumn58.Header.VisiblePosition = 2
		UltraGridColumn59.Header.VisiblePosition = 3
		UltraGridColumn60.Header.VisiblePosition = 4
		UltraGridColumn61.Header.VisiblePosition = 5
		UltraGridColumn62.Header.VisiblePosition = 6
		UltraGridColumn63.Header.VisiblePosition = 7
		UltraGridColumn64.Header.VisiblePosition = 8
		UltraGridColumn65.Header.VisiblePosition = 9
		UltraGridColumn66.Header.VisiblePosition = 10
		UltraGridColumn67.Header.VisiblePosition = 11
		UltraGridColumn68.Header.VisiblePosition = 12
		UltraGridColumn69.Header.VisiblePosition = 13
		UltraGridColumn70.Header.VisiblePosition = 14
		UltraGridColumn71.Header.VisiblePosition = 15
		UltraGridColumn72.Header.VisiblePosition = 16
		UltraGridColumn73.Header.VisiblePosition = 17
		UltraGridColumn74.Header.VisiblePosition = 18
		UltraGridColumn75.Header.VisiblePosition = 19
		UltraGridColumn76.Header.VisiblePosition = 20
		UltraGridColumn77.Header.VisiblePosition = 21
		UltraGridColumn78.Header.VisiblePosition = 22
		UltraGridColumn79.Header.VisiblePosition = 23
		UltraGridColumn80.Header.VisiblePosition = 24
		UltraGridColumn81.Header.VisiblePosition = 25
		UltraGridColumn82.Header.VisiblePosition = 26
		UltraGridColumn83.Header.VisiblePosition = 27
		UltraGridColumn84.Header.VisiblePosition = 28
		UltraGridColumn85.Header.VisiblePosition = 29
		UltraGridColumn86.Header.VisiblePosition = 30
		UltraGridColumn87.Header.VisiblePosition = 31
		UltraGridColumn88.Header.VisiblePosition = 32
		UltraGridColumn89.Header.VisiblePosition = 33
		UltraGridColumn90.Header.VisiblePosition = 34
		UltraGridColumn91.Header.VisiblePosition = 35
		UltraGridColumn92.Header.VisiblePosition = 36
		UltraGridColumn93.Header.VisiblePosition = 37
		UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93})
		UltraGridColumn94.Header.VisiblePosition = 0
		UltraGridColumn95.Header.VisiblePosition = 1
		UltraGridColumn96.Header.VisiblePosition = 2
		UltraGridColumn97.Header.VisiblePosition = 3
		UltraGridColumn98.Header.VisiblePosition = 4
		UltraGridColumn99.Header.VisiblePosition = 5
		UltraGridColumn100.Header.VisiblePosition = 6
		UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100})
		UltraGridColumn106.Header.VisiblePosition = 0
		UltraGridColumn107.Header.VisiblePosition = 1
		UltraGridColumn108.Header.VisiblePosition = 2
		UltraGridColumn109.Header.VisiblePosition = 3
		UltraGridColumn110.Header.VisiblePosition = 4
		UltraGridColumn111.Header.VisiblePosition = 5
		UltraGridColumn112.Header.VisiblePosition = 6
		UltraGridColumn113.Header.VisiblePosition = 7
		UltraGridColumn114.Header.VisiblePosition = 8
		UltraGridColumn115.Header.VisiblePosition = 9
		UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115})
		Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
		Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
		Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
		Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
		Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
		Appearance5.BackColor = System.Drawing.Color.Lavender
		Appearance5.BackColor2 = System.Drawing.Color.SlateGray
		Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance5.FontData.BoldAsString = "True"
		Appearance5.FontData.Name = "Arial"
		Appearance5.FontData.SizeInPoints = 9.0!
		Appearance5.ForeColor = System.Drawing.Color.Black
		Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
		Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance5
		Me.Grid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
		Appearance6.BackColor = System.Drawing.Color.LightSteelBlue
		Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
		Appearance7.BackColor = System.Drawing.Color.Lavender
		Appearance7.ForeColor = System.Drawing.Color.Black
		Me.Grid.DisplayLayout.Override.RowAppearance = Appearance7
		Appearance8.BackColor = System.Drawing.Color.Lavender
		Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
		Me.Grid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
		Appearance9.BackColor = System.Drawing.Color.SlateGray
		Appearance9.FontData.BoldAsString = "True"
		Appearance9.FontData.Name = "Arial"
		Appearance9.FontData.SizeInPoints = 9.0!
		Appearance9.ForeColor = System.Drawing.Color.White
		Me.Grid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance9
		Me.Grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Grid.Location = New System.Drawing.Point(8, 141)
		Me.Grid.Name = "Grid"
		Me.Grid.Size = New System.Drawing.Size(883, 521)
		Me.Grid.TabIndex = 58
		'
		'AlbaranesCBindingSource
		'
		Me.AlbaranesCBindingSource.DataMember = "AlbaranesC_Cabecera"
		Me.AlbaranesCBindingSource.DataSource = Me.AlbaranesDataSet
		'
		'AlbaranesDataSet
		'
		Me.AlbaranesDataSet.DataSetName = "DsAlbaranesC"
		Me.AlbaranesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'TipoFin
		'
		Me.TipoFin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TipoFin.Location = New System.Drawing.Point(496, 94)
		Me.TipoFin.Name = "TipoFin"
		Me.TipoFin.Size = New System.Drawing.Size(54, 22)
		Me.TipoFin.TabIndex = 55
		Me.TipoFin.Value = Nothing
		'
		'Label23
		'
		Me.Label23.AutoSize = True
		Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label23.Location = New System.Drawing.Point(374, 98)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(107, 15)
		Me.Label23.TabIndex = 56
		Me.Label23.Text = "Tipo Albaran Final"
		'
		'BuscarTipoFin
		'
		Me.BuscarTipoFin.BackColor = System.Drawing.Color.Transparent
		Me.BuscarTipoFin.CausesValidation = False
		Me.BuscarTipoFin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BuscarTipoFin.Location = New System.Drawing.Point(556, 94)
		Me.BuscarTipoFin.Name = "BuscarTipoFin"
		Me.BuscarTipoFin.Size = New System.Drawing.Size(43, 22)
		Me.BuscarTipoFin.TabIndex = 57
		Me.BuscarTipoFin.TabStop = False
		Me.BuscarTipoFin.Text = ". . ."
		Me.BuscarTipoFin.UseVisualStyleBackColor = True
		'
		'LblTipoFin
		'
		Me.LblTipoFin.BackColor = System.Drawing.Color.WhiteSmoke
		Me.LblTipoFin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.LblTipoFin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.LblTipoFin.Location = New System.Drawing.Point(605, 94)
		Me.LblTipoFin.Name = "LblTipoFin"
		Me.LblTipoFin.Size = New System.Drawing.Size(117, 22)
		Me.LblTipoFin.TabIndex = 58
		Me.LblTipoFin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PurchaseDeliveryNotesForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(916, 686)
		Me.Name = "FormConsultaalbaranesCompra"
		Me.Text = "CONSULTA ALBARANES DE COMPRA"
		Me.PanelPpal.ResumeLayout(False)
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		Me.Panel2.ResumeLayout(False)
		CType(Me.TipoIni, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.FechaFinal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AlbaranesCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AlbaranesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TipoFin, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents TipoFin As CapaUtil.TellaNoEditorNumerico
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents BuscarTipoFin As CapaUtil.TellaNoBotonClick
	Friend WithEvents LblTipoFin As System.Windows.Forms.Label
	Friend WithEvents Funcion6 As CapaUtil.TellaNoBotonSinFoco
	Friend WithEvents Leer As CapaUtil.TellaNoBotonSinFoco
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents FechaFinal As CapaUtil.TellaNoEditorFecha
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents FechaInicial As CapaUtil.TellaNoEditorFecha
	Friend WithEvents TipoIni As CapaUtil.TellaNoEditorNumerico
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents BuscarTipoIni As CapaUtil.TellaNoBotonClick
	Friend WithEvents LblTipoIni As System.Windows.Forms.Label
	Friend WithEvents AlbaranesCBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents AlbaranesDataSet As CapaDatos_Stocks.DsAlbaranesC
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents BuscarSerieIni As CapaUtil.TellaNoBotonClick
	Friend WithEvents LblSerieIni As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents BuscarSerieFin As CapaUtil.TellaNoBotonClick
	Friend WithEvents LblSerieFin As System.Windows.Forms.Label
	Friend WithEvents SerieFin As System.Windows.Forms.Label
	Friend WithEvents SerieIni As System.Windows.Forms.Label
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
End Class
