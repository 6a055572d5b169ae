<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchaseNoteTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AlbaranesC_Cabecera", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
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
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Lineas_AlbaranesC_Cabecera", 0)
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
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Sublineas_AlbaranesC_Lineas", 1)
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand12 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Sublineas_TyC_AlbaranesC_Lineas", 1)
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AlbaranesC_Cabecera", -1)
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Proveedor")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nom_Proveedor")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Entrega")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Alba_Proveedor")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Almacen")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Albaran")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA_Exento")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_1")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_1")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_1")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_1")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_1")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_1")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_2")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_2")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_2")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_2")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_2")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_2")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_3")
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_3")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_3")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_3")
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_3")
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_3")
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_4")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_4")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_4")
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_4")
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_4")
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_4")
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_5")
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_5")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_5")
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_5")
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_5")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_5")
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA")
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Albaran")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Traspasado")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Factura")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Factura")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_FRA_Proveedor")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_FRA_Proveedor")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_Comunicaciones")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Trasp_Comunic")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tiene_RE")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioCosteActualizar")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Lineas_AlbaranesC_Cabecera")
        Dim UltraGridBand14 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Lineas_AlbaranesC_Cabecera", 0)
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Articulo")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regaladas")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Pedido")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lin_Pedido")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Proveedor")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Almacen")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Coeficiente")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Lote")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Caducidad")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Trasp_Orig")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regalo_Trasp_Orig")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Lote_Trazabilidad")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVerde")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Articulo")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Actual")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioCosteActualizar")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Sublineas_AlbaranesC_Lineas")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Sublineas_TyC_AlbaranesC_Lineas")
        Dim UltraGridBand15 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Sublineas_AlbaranesC_Lineas", 1)
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand16 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Sublineas_TyC_AlbaranesC_Lineas", 1)
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TargetGrid = New CapaUtil.TellaNoGrid()
        Me.PurchaseNotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PurchaseNotesDataSet = New CapaDatos_Stocks.DsAlbaranesC()
        Me.ShippingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.SourceGrid = New CapaUtil.TellaNoGrid()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RemoveOneButton = New CapaUtil.TellaNoBotonClick()
        Me.RemoveAllButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectAllButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectOneButton = New CapaUtil.TellaNoBotonClick()
        Me.LoadButton = New CapaUtil.TellaNoBotonClick()
        Me.SeriesEditor2 = New CapaUtil.TellaNoEditorTexto()
        Me.SeriesEditor1 = New CapaUtil.TellaNoEditorTexto()
        Me.DateEditor2 = New CapaUtil.TellaNoEditorFecha()
        Me.DateEditor1 = New CapaUtil.TellaNoEditorFecha()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RouteLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.RouteButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SupplierSearch2 = New CapaUtil.TellaNoBotonBuscador()
        Me.SupplierLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.SupplierNumeric2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SupplierSearch1 = New CapaUtil.TellaNoBotonBuscador()
        Me.SupplierLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.SupplierNumeric1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SeriesLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SeriesSearch1 = New CapaUtil.TellaNoBotonBuscador()
        Me.CodeEditor2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SeriesLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.CodeEditor1 = New CapaUtil.TellaNoEditorNumerico()
        Me.SeriesSearch2 = New CapaUtil.TellaNoBotonBuscador()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TransferButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TargetGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseNotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseNotesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierNumeric2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierNumeric1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.TransferButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 555)
        Me.PanelPie.Size = New System.Drawing.Size(1028, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GroupBox1)
        Me.PanelPpal.Size = New System.Drawing.Size(1028, 624)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.TargetGrid)
        Me.GroupBox1.Controls.Add(Me.ShippingLabel)
        Me.GroupBox1.Controls.Add(Me.SourceGrid)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.RemoveOneButton)
        Me.GroupBox1.Controls.Add(Me.RemoveAllButton)
        Me.GroupBox1.Controls.Add(Me.SelectAllButton)
        Me.GroupBox1.Controls.Add(Me.SelectOneButton)
        Me.GroupBox1.Controls.Add(Me.LoadButton)
        Me.GroupBox1.Controls.Add(Me.SeriesEditor2)
        Me.GroupBox1.Controls.Add(Me.SeriesEditor1)
        Me.GroupBox1.Controls.Add(Me.DateEditor2)
        Me.GroupBox1.Controls.Add(Me.DateEditor1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.RouteLabel)
        Me.GroupBox1.Controls.Add(Me.RouteButton)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.SupplierSearch2)
        Me.GroupBox1.Controls.Add(Me.SupplierLabel2)
        Me.GroupBox1.Controls.Add(Me.SupplierNumeric2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.SupplierSearch1)
        Me.GroupBox1.Controls.Add(Me.SupplierLabel1)
        Me.GroupBox1.Controls.Add(Me.SupplierNumeric1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.SeriesLabel1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.SeriesSearch1)
        Me.GroupBox1.Controls.Add(Me.CodeEditor2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.SeriesLabel2)
        Me.GroupBox1.Controls.Add(Me.CodeEditor1)
        Me.GroupBox1.Controls.Add(Me.SeriesSearch2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1016, 547)
        Me.GroupBox1.TabIndex = 466
        Me.GroupBox1.TabStop = False
        '
        'TargetGrid
        '
        Me.TargetGrid.ArribaAbajo = False
        Me.TargetGrid.AsignarLayoutEdicion = False
        Me.TargetGrid.AsignarLayoutLectura = False
        Me.TargetGrid.BloquearEdicion = False
        Me.TargetGrid.DataSource = Me.PurchaseNotesBindingSource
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
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55})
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
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93})
        UltraGridColumn94.Header.VisiblePosition = 0
        UltraGridColumn95.Header.VisiblePosition = 1
        UltraGridColumn96.Header.VisiblePosition = 2
        UltraGridColumn97.Header.VisiblePosition = 3
        UltraGridColumn98.Header.VisiblePosition = 4
        UltraGridColumn99.Header.VisiblePosition = 5
        UltraGridColumn100.Header.VisiblePosition = 6
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100})
        UltraGridColumn101.Header.VisiblePosition = 0
        UltraGridColumn102.Header.VisiblePosition = 1
        UltraGridColumn103.Header.VisiblePosition = 2
        UltraGridColumn104.Header.VisiblePosition = 3
        UltraGridColumn105.Header.VisiblePosition = 4
        UltraGridColumn106.Header.VisiblePosition = 5
        UltraGridColumn107.Header.VisiblePosition = 6
        UltraGridColumn108.Header.VisiblePosition = 7
        UltraGridColumn109.Header.VisiblePosition = 8
        UltraGridColumn110.Header.VisiblePosition = 9
        UltraGridBand12.Columns.AddRange(New Object() {UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110})
        Me.TargetGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.TargetGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Me.TargetGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.TargetGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand12)
        Appearance3.BackColor = System.Drawing.Color.Navy
        Appearance3.ForeColor = System.Drawing.Color.White
        Me.TargetGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance3
        Me.TargetGrid.Location = New System.Drawing.Point(535, 229)
        Me.TargetGrid.Name = "Grid2"
        Me.TargetGrid.Size = New System.Drawing.Size(459, 271)
        Me.TargetGrid.TabIndex = 490
        '
        'PurchaseNotesBindingSource
        '
        Me.PurchaseNotesBindingSource.DataMember = "AlbaranesC_Cabecera"
        Me.PurchaseNotesBindingSource.DataSource = Me.PurchaseNotesDataSet
        '
        'PurchaseNotesDataSet
        '
        Me.PurchaseNotesDataSet.DataSetName = "DsAlbaranesC"
        Me.PurchaseNotesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShippingLabel
        '
        Appearance4.BackColor = System.Drawing.Color.Black
        Appearance4.BackColor2 = System.Drawing.Color.Black
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Appearance4.BorderColor3DBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ShippingLabel.Appearance = Appearance4
        Me.ShippingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ShippingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ShippingLabel.Location = New System.Drawing.Point(0, 506)
        Me.ShippingLabel.Name = "lblEnvio"
        Me.ShippingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShippingLabel.Size = New System.Drawing.Size(1016, 35)
        Me.ShippingLabel.TabIndex = 467
        Me.ShippingLabel.Text = "TRASPASANDO . . ."
        Me.ShippingLabel.Visible = False
        '
        'SourceGrid
        '
        Me.SourceGrid.ArribaAbajo = False
        Me.SourceGrid.AsignarLayoutEdicion = False
        Me.SourceGrid.AsignarLayoutLectura = False
        Me.SourceGrid.BloquearEdicion = False
        Me.SourceGrid.DataSource = Me.PurchaseNotesBindingSource
        UltraGridColumn111.Header.VisiblePosition = 0
        UltraGridColumn112.Header.VisiblePosition = 1
        UltraGridColumn113.Header.VisiblePosition = 2
        UltraGridColumn114.Header.VisiblePosition = 3
        UltraGridColumn115.Header.VisiblePosition = 4
        UltraGridColumn116.Header.VisiblePosition = 5
        UltraGridColumn117.Header.VisiblePosition = 6
        UltraGridColumn118.Header.VisiblePosition = 7
        UltraGridColumn119.Header.VisiblePosition = 8
        UltraGridColumn120.Header.VisiblePosition = 9
        UltraGridColumn121.Header.VisiblePosition = 10
        UltraGridColumn122.Header.VisiblePosition = 11
        UltraGridColumn123.Header.VisiblePosition = 12
        UltraGridColumn124.Header.VisiblePosition = 13
        UltraGridColumn125.Header.VisiblePosition = 14
        UltraGridColumn126.Header.VisiblePosition = 15
        UltraGridColumn127.Header.VisiblePosition = 16
        UltraGridColumn128.Header.VisiblePosition = 17
        UltraGridColumn129.Header.VisiblePosition = 18
        UltraGridColumn130.Header.VisiblePosition = 19
        UltraGridColumn131.Header.VisiblePosition = 20
        UltraGridColumn132.Header.VisiblePosition = 21
        UltraGridColumn133.Header.VisiblePosition = 22
        UltraGridColumn134.Header.VisiblePosition = 23
        UltraGridColumn135.Header.VisiblePosition = 24
        UltraGridColumn136.Header.VisiblePosition = 25
        UltraGridColumn137.Header.VisiblePosition = 26
        UltraGridColumn138.Header.VisiblePosition = 27
        UltraGridColumn139.Header.VisiblePosition = 28
        UltraGridColumn140.Header.VisiblePosition = 29
        UltraGridColumn141.Header.VisiblePosition = 30
        UltraGridColumn142.Header.VisiblePosition = 31
        UltraGridColumn143.Header.VisiblePosition = 32
        UltraGridColumn144.Header.VisiblePosition = 33
        UltraGridColumn145.Header.VisiblePosition = 34
        UltraGridColumn146.Header.VisiblePosition = 35
        UltraGridColumn147.Header.VisiblePosition = 36
        UltraGridColumn148.Header.VisiblePosition = 37
        UltraGridColumn149.Header.VisiblePosition = 38
        UltraGridColumn150.Header.VisiblePosition = 39
        UltraGridColumn151.Header.VisiblePosition = 40
        UltraGridColumn152.Header.VisiblePosition = 41
        UltraGridColumn153.Header.VisiblePosition = 42
        UltraGridColumn154.Header.VisiblePosition = 43
        UltraGridColumn155.Header.VisiblePosition = 44
        UltraGridColumn156.Header.VisiblePosition = 45
        UltraGridColumn157.Header.VisiblePosition = 46
        UltraGridColumn158.Header.VisiblePosition = 47
        UltraGridColumn159.Header.VisiblePosition = 48
        UltraGridColumn160.Header.VisiblePosition = 49
        UltraGridColumn161.Header.VisiblePosition = 50
        UltraGridColumn162.Header.VisiblePosition = 51
        UltraGridColumn163.Header.VisiblePosition = 52
        UltraGridColumn164.Header.VisiblePosition = 53
        UltraGridColumn165.Header.VisiblePosition = 54
        UltraGridBand13.Columns.AddRange(New Object() {UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165})
        UltraGridColumn166.Header.VisiblePosition = 0
        UltraGridColumn167.Header.VisiblePosition = 1
        UltraGridColumn168.Header.VisiblePosition = 2
        UltraGridColumn169.Header.VisiblePosition = 3
        UltraGridColumn170.Header.VisiblePosition = 4
        UltraGridColumn171.Header.VisiblePosition = 5
        UltraGridColumn172.Header.VisiblePosition = 6
        UltraGridColumn173.Header.VisiblePosition = 7
        UltraGridColumn174.Header.VisiblePosition = 8
        UltraGridColumn175.Header.VisiblePosition = 9
        UltraGridColumn176.Header.VisiblePosition = 10
        UltraGridColumn177.Header.VisiblePosition = 11
        UltraGridColumn178.Header.VisiblePosition = 12
        UltraGridColumn179.Header.VisiblePosition = 13
        UltraGridColumn180.Header.VisiblePosition = 14
        UltraGridColumn181.Header.VisiblePosition = 15
        UltraGridColumn182.Header.VisiblePosition = 16
        UltraGridColumn183.Header.VisiblePosition = 17
        UltraGridColumn184.Header.VisiblePosition = 18
        UltraGridColumn185.Header.VisiblePosition = 19
        UltraGridColumn186.Header.VisiblePosition = 20
        UltraGridColumn187.Header.VisiblePosition = 21
        UltraGridColumn188.Header.VisiblePosition = 22
        UltraGridColumn189.Header.VisiblePosition = 23
        UltraGridColumn190.Header.VisiblePosition = 24
        UltraGridColumn191.Header.VisiblePosition = 25
        UltraGridColumn192.Header.VisiblePosition = 26
        UltraGridColumn193.Header.VisiblePosition = 27
        UltraGridColumn194.Header.VisiblePosition = 28
        UltraGridColumn195.Header.VisiblePosition = 29
        UltraGridColumn196.Header.VisiblePosition = 30
        UltraGridColumn197.Header.VisiblePosition = 31
        UltraGridColumn198.Header.VisiblePosition = 32
        UltraGridColumn199.Header.VisiblePosition = 33
        UltraGridColumn200.Header.VisiblePosition = 34
        UltraGridColumn201.Header.VisiblePosition = 35
        UltraGridColumn202.Header.VisiblePosition = 36
        UltraGridColumn203.Header.VisiblePosition = 37
        UltraGridBand14.Columns.AddRange(New Object() {UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203})
        UltraGridColumn204.Header.VisiblePosition = 0
        UltraGridColumn205.Header.VisiblePosition = 1
        UltraGridColumn206.Header.VisiblePosition = 2
        UltraGridColumn207.Header.VisiblePosition = 3
        UltraGridColumn208.Header.VisiblePosition = 4
        UltraGridColumn209.Header.VisiblePosition = 5
        UltraGridColumn210.Header.VisiblePosition = 6
        UltraGridBand15.Columns.AddRange(New Object() {UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210})
        UltraGridColumn211.Header.VisiblePosition = 0
        UltraGridColumn212.Header.VisiblePosition = 1
        UltraGridColumn213.Header.VisiblePosition = 2
        UltraGridColumn214.Header.VisiblePosition = 3
        UltraGridColumn215.Header.VisiblePosition = 4
        UltraGridColumn216.Header.VisiblePosition = 5
        UltraGridColumn217.Header.VisiblePosition = 6
        UltraGridColumn218.Header.VisiblePosition = 7
        UltraGridColumn219.Header.VisiblePosition = 8
        UltraGridColumn220.Header.VisiblePosition = 9
        UltraGridBand16.Columns.AddRange(New Object() {UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220})
        Me.SourceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand13)
        Me.SourceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand14)
        Me.SourceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand15)
        Me.SourceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand16)
        Appearance1.BackColor = System.Drawing.Color.Navy
        Appearance1.ForeColor = System.Drawing.Color.White
        Me.SourceGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance1
        Me.SourceGrid.Location = New System.Drawing.Point(25, 229)
        Me.SourceGrid.Name = "Grid1"
        Me.SourceGrid.Size = New System.Drawing.Size(453, 271)
        Me.SourceGrid.TabIndex = 489
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(535, 199)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(459, 27)
        Me.Label7.TabIndex = 488
        Me.Label7.Text = "ALBARANES DE COMPRA A TRASPASAR"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(25, 199)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(453, 27)
        Me.Label8.TabIndex = 487
        Me.Label8.Text = "LISTA DE ALBARANES DE COMPRA"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RemoveOneButton
        '
        Me.RemoveOneButton.BackColor = System.Drawing.Color.Transparent
        Me.RemoveOneButton.CausesValidation = False
        Me.RemoveOneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveOneButton.Location = New System.Drawing.Point(484, 337)
        Me.RemoveOneButton.Name = "QuitarUno"
        Me.RemoveOneButton.Size = New System.Drawing.Size(45, 32)
        Me.RemoveOneButton.TabIndex = 486
        Me.RemoveOneButton.TabStop = False
        Me.RemoveOneButton.Text = "<"
        Me.RemoveOneButton.UseVisualStyleBackColor = True
        '
        'RemoveAllButton
        '
        Me.RemoveAllButton.BackColor = System.Drawing.Color.Transparent
        Me.RemoveAllButton.CausesValidation = False
        Me.RemoveAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveAllButton.Location = New System.Drawing.Point(484, 375)
        Me.RemoveAllButton.Name = "QuitarTodos"
        Me.RemoveAllButton.Size = New System.Drawing.Size(45, 32)
        Me.RemoveAllButton.TabIndex = 485
        Me.RemoveAllButton.TabStop = False
        Me.RemoveAllButton.Text = "<<<"
        Me.RemoveAllButton.UseVisualStyleBackColor = True
        '
        'SelectAllButton
        '
        Me.SelectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllButton.CausesValidation = False
        Me.SelectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllButton.Location = New System.Drawing.Point(484, 289)
        Me.SelectAllButton.Name = "SelecTodos"
        Me.SelectAllButton.Size = New System.Drawing.Size(45, 32)
        Me.SelectAllButton.TabIndex = 484
        Me.SelectAllButton.TabStop = False
        Me.SelectAllButton.Text = ">>>"
        Me.SelectAllButton.UseVisualStyleBackColor = True
        '
        'SelectOneButton
        '
        Me.SelectOneButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectOneButton.CausesValidation = False
        Me.SelectOneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectOneButton.Location = New System.Drawing.Point(484, 251)
        Me.SelectOneButton.Name = "SelecUno"
        Me.SelectOneButton.Size = New System.Drawing.Size(45, 32)
        Me.SelectOneButton.TabIndex = 483
        Me.SelectOneButton.TabStop = False
        Me.SelectOneButton.Text = ">"
        Me.SelectOneButton.UseVisualStyleBackColor = True
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.CausesValidation = False
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Location = New System.Drawing.Point(675, 14)
        Me.LoadButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LoadButton.Name = "btn_cargar"
        Me.LoadButton.Size = New System.Drawing.Size(258, 52)
        Me.LoadButton.TabIndex = 482
        Me.LoadButton.TabStop = False
        Me.LoadButton.Tag = "2"
        Me.LoadButton.Text = ">>> CARGAR ALBARANES DE COMPRA >>>"
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'SeriesEditor2
        '
        Me.SeriesEditor2.Location = New System.Drawing.Point(122, 45)
        Me.SeriesEditor2.Name = "UMSerie2"
        Me.SeriesEditor2.Size = New System.Drawing.Size(72, 22)
        Me.SeriesEditor2.TabIndex = 481
        '
        'SeriesEditor1
        '
        Me.SeriesEditor1.Location = New System.Drawing.Point(122, 14)
        Me.SeriesEditor1.Name = "UMSerie1"
        Me.SeriesEditor1.Size = New System.Drawing.Size(72, 22)
        Me.SeriesEditor1.TabIndex = 480
        '
        'DateEditor2
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.DateEditor2.Appearance = Appearance2
        Me.DateEditor2.DataFilter = ZFiltroGridFecha1
        Me.DateEditor2.Location = New System.Drawing.Point(122, 117)
        Me.DateEditor2.Name = "EFecha2"
        Me.DateEditor2.Size = New System.Drawing.Size(106, 22)
        Me.DateEditor2.TabIndex = 479
        '
        'DateEditor1
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.DateEditor1.Appearance = Appearance5
        Me.DateEditor1.DataFilter = ZFiltroGridFecha2
        Me.DateEditor1.Location = New System.Drawing.Point(122, 87)
        Me.DateEditor1.Name = "EFecha1"
        Me.DateEditor1.Size = New System.Drawing.Size(106, 22)
        Me.DateEditor1.TabIndex = 478
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 124)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 15)
        Me.Label10.TabIndex = 477
        Me.Label10.Text = "A Fecha Alba."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 94)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 15)
        Me.Label11.TabIndex = 476
        Me.Label11.Text = "De Fecha Alba."
        '
        'RouteLabel
        '
        Me.RouteLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RouteLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RouteLabel.Cfg01_ControlEnlace = Nothing
        Me.RouteLabel.cfg02_TablaLectura = Nothing
        Me.RouteLabel.cfg03_ColumnaLectura = Nothing
        Me.RouteLabel.cfg04_ColumnaMostrar = Nothing
        Me.RouteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RouteLabel.Location = New System.Drawing.Point(122, 153)
        Me.RouteLabel.Name = "lblRuta"
        Me.RouteLabel.Size = New System.Drawing.Size(516, 21)
        Me.RouteLabel.TabIndex = 475
        Me.RouteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RouteLabel.UseMnemonic = False
        '
        'RouteButton
        '
        Me.RouteButton.CausesValidation = False
        Me.RouteButton.Location = New System.Drawing.Point(642, 153)
        Me.RouteButton.Name = "btnRuta"
        Me.RouteButton.Size = New System.Drawing.Size(30, 23)
        Me.RouteButton.TabIndex = 474
        Me.RouteButton.TabStop = False
        Me.RouteButton.Text = "..."
        Me.RouteButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 159)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 15)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Ruta Trasp. Alba."
        '
        'SupplierSearch2
        '
        Me.SupplierSearch2.CausesValidation = False
        Me.SupplierSearch2.Cfg01_ControlEnlace = Nothing
        Me.SupplierSearch2.Cfg02_TablaSQL = Nothing
        Me.SupplierSearch2.Cfg03_ColumnasSQL = "*"
        Me.SupplierSearch2.Cfg04_WhereSQL = ""
        Me.SupplierSearch2.Cfg05_OrderBySQL = ""
        Me.SupplierSearch2.Cfg06_Enlazado_A_Clave = False
        Me.SupplierSearch2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierSearch2.Location = New System.Drawing.Point(644, 124)
        Me.SupplierSearch2.Name = "ProvBuscar2"
        Me.SupplierSearch2.Size = New System.Drawing.Size(25, 22)
        Me.SupplierSearch2.TabIndex = 463
        Me.SupplierSearch2.TabStop = False
        Me.SupplierSearch2.Text = "..."
        Me.SupplierSearch2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SupplierSearch2.UseVisualStyleBackColor = True
        '
        'SupplierLabel2
        '
        Me.SupplierLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SupplierLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierLabel2.Cfg01_ControlEnlace = Nothing
        Me.SupplierLabel2.cfg02_TablaLectura = Nothing
        Me.SupplierLabel2.cfg03_ColumnaLectura = Nothing
        Me.SupplierLabel2.cfg04_ColumnaMostrar = Nothing
        Me.SupplierLabel2.Location = New System.Drawing.Point(675, 124)
        Me.SupplierLabel2.Name = "CAProv2"
        Me.SupplierLabel2.Size = New System.Drawing.Size(258, 21)
        Me.SupplierLabel2.TabIndex = 462
        Me.SupplierLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SupplierLabel2.UseMnemonic = False
        '
        'SupplierNumeric2
        '
        Me.SupplierNumeric2.Location = New System.Drawing.Point(566, 124)
        Me.SupplierNumeric2.Name = "UMProv2"
        Me.SupplierNumeric2.Size = New System.Drawing.Size(72, 22)
        Me.SupplierNumeric2.TabIndex = 461
        Me.SupplierNumeric2.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(460, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 15)
        Me.Label5.TabIndex = 460
        Me.Label5.Text = "Al Proveedor"
        '
        'SupplierSearch1
        '
        Me.SupplierSearch1.CausesValidation = False
        Me.SupplierSearch1.Cfg01_ControlEnlace = Nothing
        Me.SupplierSearch1.Cfg02_TablaSQL = Nothing
        Me.SupplierSearch1.Cfg03_ColumnasSQL = "*"
        Me.SupplierSearch1.Cfg04_WhereSQL = ""
        Me.SupplierSearch1.Cfg05_OrderBySQL = ""
        Me.SupplierSearch1.Cfg06_Enlazado_A_Clave = False
        Me.SupplierSearch1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierSearch1.Location = New System.Drawing.Point(644, 94)
        Me.SupplierSearch1.Name = "ProvBuscar1"
        Me.SupplierSearch1.Size = New System.Drawing.Size(25, 20)
        Me.SupplierSearch1.TabIndex = 459
        Me.SupplierSearch1.TabStop = False
        Me.SupplierSearch1.Text = "..."
        Me.SupplierSearch1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SupplierSearch1.UseVisualStyleBackColor = True
        '
        'SupplierLabel1
        '
        Me.SupplierLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SupplierLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierLabel1.Cfg01_ControlEnlace = Nothing
        Me.SupplierLabel1.cfg02_TablaLectura = Nothing
        Me.SupplierLabel1.cfg03_ColumnaLectura = Nothing
        Me.SupplierLabel1.cfg04_ColumnaMostrar = Nothing
        Me.SupplierLabel1.Location = New System.Drawing.Point(675, 94)
        Me.SupplierLabel1.Name = "CAProv1"
        Me.SupplierLabel1.Size = New System.Drawing.Size(258, 21)
        Me.SupplierLabel1.TabIndex = 458
        Me.SupplierLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SupplierLabel1.UseMnemonic = False
        '
        'SupplierNumeric1
        '
        Me.SupplierNumeric1.Location = New System.Drawing.Point(566, 93)
        Me.SupplierNumeric1.Name = "UMProv1"
        Me.SupplierNumeric1.Size = New System.Drawing.Size(72, 22)
        Me.SupplierNumeric1.TabIndex = 457
        Me.SupplierNumeric1.Value = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(460, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 15)
        Me.Label6.TabIndex = 456
        Me.Label6.Text = "Del Proveedor"
        '
        'SeriesLabel1
        '
        Me.SeriesLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesLabel1.Cfg01_ControlEnlace = Nothing
        Me.SeriesLabel1.cfg02_TablaLectura = Nothing
        Me.SeriesLabel1.cfg03_ColumnaLectura = Nothing
        Me.SeriesLabel1.cfg04_ColumnaMostrar = Nothing
        Me.SeriesLabel1.Location = New System.Drawing.Point(231, 14)
        Me.SeriesLabel1.Name = "CASerie1"
        Me.SeriesLabel1.Size = New System.Drawing.Size(210, 21)
        Me.SeriesLabel1.TabIndex = 442
        Me.SeriesLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SeriesLabel1.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 15)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "De la Serie"
        '
        'SeriesSearch1
        '
        Me.SeriesSearch1.CausesValidation = False
        Me.SeriesSearch1.Cfg01_ControlEnlace = Nothing
        Me.SeriesSearch1.Cfg02_TablaSQL = Nothing
        Me.SeriesSearch1.Cfg03_ColumnasSQL = "*"
        Me.SeriesSearch1.Cfg04_WhereSQL = ""
        Me.SeriesSearch1.Cfg05_OrderBySQL = ""
        Me.SeriesSearch1.Cfg06_Enlazado_A_Clave = False
        Me.SeriesSearch1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesSearch1.Location = New System.Drawing.Point(200, 14)
        Me.SeriesSearch1.Name = "SerieBuscar1"
        Me.SeriesSearch1.Size = New System.Drawing.Size(25, 22)
        Me.SeriesSearch1.TabIndex = 443
        Me.SeriesSearch1.TabStop = False
        Me.SeriesSearch1.Text = "..."
        Me.SeriesSearch1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SeriesSearch1.UseVisualStyleBackColor = True
        '
        'CodeEditor2
        '
        Me.CodeEditor2.Location = New System.Drawing.Point(566, 45)
        Me.CodeEditor2.Name = "UMCod2"
        Me.CodeEditor2.Size = New System.Drawing.Size(72, 22)
        Me.CodeEditor2.TabIndex = 437
        Me.CodeEditor2.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 15)
        Me.Label3.TabIndex = 444
        Me.Label3.Text = "A la Serie"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(460, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 15)
        Me.Label2.TabIndex = 436
        Me.Label2.Text = "Al Código Alba."
        '
        'SeriesLabel2
        '
        Me.SeriesLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesLabel2.Cfg01_ControlEnlace = Nothing
        Me.SeriesLabel2.cfg02_TablaLectura = Nothing
        Me.SeriesLabel2.cfg03_ColumnaLectura = Nothing
        Me.SeriesLabel2.cfg04_ColumnaMostrar = Nothing
        Me.SeriesLabel2.Location = New System.Drawing.Point(231, 45)
        Me.SeriesLabel2.Name = "CASerie2"
        Me.SeriesLabel2.Size = New System.Drawing.Size(210, 21)
        Me.SeriesLabel2.TabIndex = 446
        Me.SeriesLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SeriesLabel2.UseMnemonic = False
        '
        'CodeEditor1
        '
        Me.CodeEditor1.Location = New System.Drawing.Point(566, 14)
        Me.CodeEditor1.Name = "UMCod1"
        Me.CodeEditor1.Size = New System.Drawing.Size(72, 22)
        Me.CodeEditor1.TabIndex = 432
        Me.CodeEditor1.Value = Nothing
        '
        'SeriesSearch2
        '
        Me.SeriesSearch2.CausesValidation = False
        Me.SeriesSearch2.Cfg01_ControlEnlace = Nothing
        Me.SeriesSearch2.Cfg02_TablaSQL = Nothing
        Me.SeriesSearch2.Cfg03_ColumnasSQL = "*"
        Me.SeriesSearch2.Cfg04_WhereSQL = ""
        Me.SeriesSearch2.Cfg05_OrderBySQL = ""
        Me.SeriesSearch2.Cfg06_Enlazado_A_Clave = False
        Me.SeriesSearch2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesSearch2.Location = New System.Drawing.Point(200, 45)
        Me.SeriesSearch2.Name = "SerieBuscar2"
        Me.SeriesSearch2.Size = New System.Drawing.Size(25, 22)
        Me.SeriesSearch2.TabIndex = 447
        Me.SeriesSearch2.TabStop = False
        Me.SeriesSearch2.Text = "..."
        Me.SeriesSearch2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SeriesSearch2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(461, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 15)
        Me.Label1.TabIndex = 433
        Me.Label1.Text = "Del Código Alba."
        '
        'TransferButton
        '
        Me.TransferButton.Appearance = Appearance6
        Me.TransferButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferButton.ConHover = True
        Me.TransferButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.TransferButton.Image = Nothing
        Me.TransferButton.Location = New System.Drawing.Point(784, 13)
        Me.TransferButton.Name = "btnTraspasar"
        Me.TransferButton.PressedAppearance = Appearance6
        Me.TransferButton.Size = New System.Drawing.Size(214, 41)
        Me.TransferButton.TabIndex = 70
        Me.TransferButton.Text = "TRASP. ALBARANES"
        Me.TransferButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance7
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(23, 13)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance7
        Me.ExitButton.Size = New System.Drawing.Size(214, 41)
        Me.ExitButton.TabIndex = 69
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance8
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(402, 13)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance8
        Me.HelpButton.Size = New System.Drawing.Size(214, 41)
        Me.HelpButton.TabIndex = 68
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'PurchaseNoteTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 624)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormPasarAlbaranesCompraAPuente"
        Me.Text = "PASAR ALBARANES DE COMPRA A FICHERO PUENTE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TargetGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseNotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseNotesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierNumeric2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierNumeric1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RouteLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RouteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SupplierSearch2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SupplierLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SupplierNumeric2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SupplierSearch1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SupplierLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SupplierNumeric1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SeriesLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SeriesSearch1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodeEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SeriesLabel2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CodeEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SeriesSearch2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShippingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents DateEditor2 As CapaUtil.TellaNoEditorFecha
    Friend WithEvents DateEditor1 As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SeriesEditor2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SeriesEditor1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RemoveOneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RemoveAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectOneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SourceGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TargetGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PurchaseNotesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PurchaseNotesDataSet As CapaDatos_Stocks.DsAlbaranesC
End Class
