<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeliveryNoteSelectorForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim UG_Albaranes_C_Cabecera_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AlbaranesC_Cabecera", -1)
    Dim UG_Albaranes_C_Cabecera_Band0_Column0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
    Dim UG_Albaranes_C_Cabecera_Band0_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UG_Albaranes_C_Cabecera_Band0_Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Proveedor")
    Dim UG_Albaranes_C_Cabecera_Band0_Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nom_Proveedor")
    Dim UG_Albaranes_C_Cabecera_Band0_Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
    Dim UG_Albaranes_C_Cabecera_Band0_Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Entrega")
    Dim UG_Albaranes_C_Cabecera_Band0_Column6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Alba_Proveedor")
    Dim UG_Albaranes_C_Cabecera_Band0_Column7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Almacen")
    Dim UG_Albaranes_C_Cabecera_Band0_Column8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Albaran")
    Dim UG_Albaranes_C_Cabecera_Band0_Column9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA_Exento")
    Dim UG_Albaranes_C_Cabecera_Band0_Column10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_1")
    Dim UG_Albaranes_C_Cabecera_Band0_Column11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_1")
    Dim UG_Albaranes_C_Cabecera_Band0_Column12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_1")
    Dim UG_Albaranes_C_Cabecera_Band0_Column13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_1")
    Dim UG_Albaranes_C_Cabecera_Band0_Column14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_1")
    Dim UG_Albaranes_C_Cabecera_Band0_Column15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_1")
    Dim UG_Albaranes_C_Cabecera_Band0_Column16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_2")
    Dim UG_Albaranes_C_Cabecera_Band0_Column17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_2")
    Dim UG_Albaranes_C_Cabecera_Band0_Column18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_2")
    Dim UG_Albaranes_C_Cabecera_Band0_Column19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_2")
    Dim UG_Albaranes_C_Cabecera_Band0_Column20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_2")
    Dim UG_Albaranes_C_Cabecera_Band0_Column21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_2")
    Dim UG_Albaranes_C_Cabecera_Band0_Column22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_3")
    Dim UG_Albaranes_C_Cabecera_Band0_Column23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_3")
    Dim UG_Albaranes_C_Cabecera_Band0_Column24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_3")
    Dim UG_Albaranes_C_Cabecera_Band0_Column25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_3")
    Dim UG_Albaranes_C_Cabecera_Band0_Column26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_3")
    Dim UG_Albaranes_C_Cabecera_Band0_Column27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_3")
    Dim UG_Albaranes_C_Cabecera_Band0_Column28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_4")
    Dim UG_Albaranes_C_Cabecera_Band0_Column29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_4")
    Dim UG_Albaranes_C_Cabecera_Band0_Column30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_4")
    Dim UG_Albaranes_C_Cabecera_Band0_Column31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_4")
    Dim UG_Albaranes_C_Cabecera_Band0_Column32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_4")
    Dim UG_Albaranes_C_Cabecera_Band0_Column33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_4")
    Dim UG_Albaranes_C_Cabecera_Band0_Column34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_5")
    Dim UG_Albaranes_C_Cabecera_Band0_Column35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_5")
    Dim UG_Albaranes_C_Cabecera_Band0_Column36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_5")
    Dim UG_Albaranes_C_Cabecera_Band0_Column37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_5")
    Dim UG_Albaranes_C_Cabecera_Band0_Column38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_5")
    Dim UG_Albaranes_C_Cabecera_Band0_Column39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_5")
    Dim UG_Albaranes_C_Cabecera_Band0_Column40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base")
    Dim UG_Albaranes_C_Cabecera_Band0_Column41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA")
    Dim UG_Albaranes_C_Cabecera_Band0_Column42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE")
    Dim UG_Albaranes_C_Cabecera_Band0_Column43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Albaran")
    Dim UG_Albaranes_C_Cabecera_Band0_Column44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Traspasado")
    Dim UG_Albaranes_C_Cabecera_Band0_Column45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Factura")
    Dim UG_Albaranes_C_Cabecera_Band0_Column46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Factura")
    Dim UG_Albaranes_C_Cabecera_Band0_Column47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
    Dim UG_Albaranes_C_Cabecera_Band0_Column48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_FRA_Proveedor")
    Dim UG_Albaranes_C_Cabecera_Band0_Column49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_FRA_Proveedor")
    Dim UG_Albaranes_C_Cabecera_Band0_Column50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_Comunicaciones")
    Dim UG_Albaranes_C_Cabecera_Band0_Column51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Trasp_Comunic")
    Dim UG_Albaranes_C_Cabecera_Band0_Column52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tiene_RE")
    Dim UG_Albaranes_C_Cabecera_Band0_Column53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioCosteActualizar")
    Dim UG_Albaranes_C_Cabecera_Band0_Column54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Lineas_AlbaranesC_Cabecera")
    Dim UG_Albaranes_C_Cabecera_Band1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Lineas_AlbaranesC_Cabecera", 0)
    Dim UG_Albaranes_C_Cabecera_Band1_Column0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
    Dim UG_Albaranes_C_Cabecera_Band1_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UG_Albaranes_C_Cabecera_Band1_Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
    Dim UG_Albaranes_C_Cabecera_Band1_Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
    Dim UG_Albaranes_C_Cabecera_Band1_Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Articulo")
    Dim UG_Albaranes_C_Cabecera_Band1_Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
    Dim UG_Albaranes_C_Cabecera_Band1_Column6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
    Dim UG_Albaranes_C_Cabecera_Band1_Column7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
    Dim UG_Albaranes_C_Cabecera_Band1_Column8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto")
    Dim UG_Albaranes_C_Cabecera_Band1_Column9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
    Dim UG_Albaranes_C_Cabecera_Band1_Column10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regaladas")
    Dim UG_Albaranes_C_Cabecera_Band1_Column11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA")
    Dim UG_Albaranes_C_Cabecera_Band1_Column12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA")
    Dim UG_Albaranes_C_Cabecera_Band1_Column13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE")
    Dim UG_Albaranes_C_Cabecera_Band1_Column14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
    Dim UG_Albaranes_C_Cabecera_Band1_Column15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Pedido")
    Dim UG_Albaranes_C_Cabecera_Band1_Column16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lin_Pedido")
    Dim UG_Albaranes_C_Cabecera_Band1_Column17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
    Dim UG_Albaranes_C_Cabecera_Band1_Column18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Proveedor")
    Dim UG_Albaranes_C_Cabecera_Band1_Column19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Almacen")
    Dim UG_Albaranes_C_Cabecera_Band1_Column20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Coeficiente")
    Dim UG_Albaranes_C_Cabecera_Band1_Column21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
    Dim UG_Albaranes_C_Cabecera_Band1_Column22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Lote")
    Dim UG_Albaranes_C_Cabecera_Band1_Column23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Caducidad")
    Dim UG_Albaranes_C_Cabecera_Band1_Column24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
    Dim UG_Albaranes_C_Cabecera_Band1_Column25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Trasp_Orig")
    Dim UG_Albaranes_C_Cabecera_Band1_Column26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regalo_Trasp_Orig")
    Dim UG_Albaranes_C_Cabecera_Band1_Column27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Lote_Trazabilidad")
    Dim UG_Albaranes_C_Cabecera_Band1_Column28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVerde")
    Dim UG_Albaranes_C_Cabecera_Band1_Column29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
    Dim UG_Albaranes_C_Cabecera_Band1_Column30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
    Dim UG_Albaranes_C_Cabecera_Band1_Column31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
    Dim UG_Albaranes_C_Cabecera_Band1_Column32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
    Dim UG_Albaranes_C_Cabecera_Band1_Column33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Articulo")
    Dim UG_Albaranes_C_Cabecera_Band1_Column34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Actual")
    Dim UG_Albaranes_C_Cabecera_Band1_Column35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioCosteActualizar")
    Dim UG_Albaranes_C_Cabecera_Band1_Column36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Sublineas_AlbaranesC_Lineas")
    Dim UG_Albaranes_C_Cabecera_Band1_Column37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Sublineas_TyC_AlbaranesC_Lineas")
    Dim UG_Albaranes_C_Cabecera_Band2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Sublineas_AlbaranesC_Lineas", 1)
    Dim UG_Albaranes_C_Cabecera_Band2_Column0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
    Dim UG_Albaranes_C_Cabecera_Band2_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UG_Albaranes_C_Cabecera_Band2_Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
    Dim UG_Albaranes_C_Cabecera_Band2_Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
    Dim UG_Albaranes_C_Cabecera_Band2_Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
    Dim UG_Albaranes_C_Cabecera_Band2_Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
    Dim UG_Albaranes_C_Cabecera_Band2_Column6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
    Dim UG_Albaranes_C_Cabecera_Band3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Sublineas_TyC_AlbaranesC_Lineas", 1)
    Dim UG_Albaranes_C_Cabecera_Band3_Column0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
    Dim UG_Albaranes_C_Cabecera_Band3_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UG_Albaranes_C_Cabecera_Band3_Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
    Dim UG_Albaranes_C_Cabecera_Band3_Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
    Dim UG_Albaranes_C_Cabecera_Band3_Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
    Dim UG_Albaranes_C_Cabecera_Band3_Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
    Dim UG_Albaranes_C_Cabecera_Band3_Column6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
    Dim UG_Albaranes_C_Cabecera_Band3_Column7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
    Dim UG_Albaranes_C_Cabecera_Band3_Column8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
    Dim UG_Albaranes_C_Cabecera_Band3_Column9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
    Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim ScrollBarLook56 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
    Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim UG2_Albaranes_C_Cabecera_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AlbaranesC_Cabecera", -1)
    Dim UG2_Albaranes_C_Cabecera_Band0_Column0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Proveedor")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nom_Proveedor")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Entrega")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Alba_Proveedor")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Almacen")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Albaran")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA_Exento")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_1")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_1")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_1")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_1")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_1")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_1")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_2")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_2")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_2")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_2")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_2")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_2")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_3")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_3")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_3")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_3")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_3")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_3")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_4")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_4")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_4")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_4")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_4")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_4")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_5")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA_5")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE_5")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_5")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA_5")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE_5")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_IVA")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_RE")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Albaran")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Traspasado")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Factura")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Factura")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_FRA_Proveedor")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_FRA_Proveedor")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trasp_Comunicaciones")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Trasp_Comunic")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tiene_RE")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioCosteActualizar")
    Dim UG2_Albaranes_C_Cabecera_Band0_Column54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Lineas_AlbaranesC_Cabecera")
    Dim UG2_Albaranes_C_Cabecera_Band1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Lineas_AlbaranesC_Cabecera", 0)
    Dim UG2_Albaranes_C_Cabecera_Band1_Column0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Articulo")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regaladas")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_IVA")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_RE")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Pedido")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lin_Pedido")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Proveedor")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Almacen")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Indice_Coeficiente")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Lote")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Caducidad")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Trasp_Orig")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regalo_Trasp_Orig")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Lote_Trazabilidad")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVerde")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Articulo")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Actual")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioCosteActualizar")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Sublineas_AlbaranesC_Lineas")
    Dim UG2_Albaranes_C_Cabecera_Band1_Column37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesC_Sublineas_TyC_AlbaranesC_Lineas")
    Dim UG2_Albaranes_C_Cabecera_Band2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Sublineas_AlbaranesC_Lineas", 1)
    Dim UG2_Albaranes_C_Cabecera_Band2_Column0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
    Dim UG2_Albaranes_C_Cabecera_Band2_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UG2_Albaranes_C_Cabecera_Band2_Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
    Dim UG2_Albaranes_C_Cabecera_Band2_Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
    Dim UG2_Albaranes_C_Cabecera_Band2_Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
    Dim UG2_Albaranes_C_Cabecera_Band2_Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
    Dim UG2_Albaranes_C_Cabecera_Band2_Column6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
    Dim UG2_Albaranes_C_Cabecera_Band3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesC_Sublineas_TyC_AlbaranesC_Lineas", 1)
    Dim UG2_Albaranes_C_Cabecera_Band3_Column0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
    Dim UG2_Albaranes_C_Cabecera_Band3_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UG2_Albaranes_C_Cabecera_Band3_Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
    Dim UG2_Albaranes_C_Cabecera_Band3_Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
    Dim UG2_Albaranes_C_Cabecera_Band3_Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
    Dim UG2_Albaranes_C_Cabecera_Band3_Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
    Dim UG2_Albaranes_C_Cabecera_Band3_Column6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
    Dim UG2_Albaranes_C_Cabecera_Band3_Column7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
    Dim UG2_Albaranes_C_Cabecera_Band3_Column8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
    Dim UG2_Albaranes_C_Cabecera_Band3_Column9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
    Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim ScrollBarLook57 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
    Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.DeliveryNoteDataSet = New CapaDatos_Stocks.DsAlbaranesC()
    Me.DeliveryNoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.UG1 = New CapaUtil.TellaNoGrid()
    Me.UG2 = New CapaUtil.TellaNoGrid()
    Me.MoveAllLeftButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.MoveLeftButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.MoveAllRightButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.MoveRightButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.TotalDeliveryNoteLabel = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.TotalsLabel = New CapaUtil.TellaNoLabelFormat()
    Me.ReLabel = New CapaUtil.TellaNoLabelFormat()
    Me.IvasLabel = New CapaUtil.TellaNoLabelFormat()
    Me.BasesLabel = New CapaUtil.TellaNoLabelFormat()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.Panel2 = New System.Windows.Forms.Panel()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.TransferTitleLabel = New System.Windows.Forms.Label()
    Me.ButtonPanel = New System.Windows.Forms.Panel()
    Me.TotalsPanel = New System.Windows.Forms.Panel()
    Me.SupplierLabel = New System.Windows.Forms.Label()
    Me.TransferButtonsPanel = New System.Windows.Forms.Panel()
    Me.PanelPpal.SuspendLayout()
    CType(Me.DeliveryNoteDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DeliveryNoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.UG1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.UG2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel1.SuspendLayout()
    Me.Panel2.SuspendLayout()
    Me.ButtonPanel.SuspendLayout()
    Me.TotalsPanel.SuspendLayout()
    Me.TransferButtonsPanel.SuspendLayout()
    Me.SuspendLayout()
    '
    'PanelPpal
    '
    Me.PanelPpal.Controls.Add(Me.TransferButtonsPanel)
    Me.PanelPpal.Controls.Add(Me.SupplierLabel)
    Me.PanelPpal.Controls.Add(Me.TotalsPanel)
    Me.PanelPpal.Controls.Add(Me.ButtonPanel)
    Me.PanelPpal.Controls.Add(Me.TransferTitleLabel)
    Me.PanelPpal.Controls.Add(Me.Label2)
    Me.PanelPpal.Controls.Add(Me.Panel2)
    Me.PanelPpal.Controls.Add(Me.Panel1)
    Me.PanelPpal.Size = New System.Drawing.Size(935, 385)
    '
    'CancelButton
    '
    Me.CancelButton.Appearance = Appearance34
    Me.CancelButton.BackColor = System.Drawing.Color.Transparent
    Me.CancelButton.ConHover = True
    Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
    Me.CancelButton.Image = Nothing
    Me.CancelButton.Location = New System.Drawing.Point(43, 20)
    Me.CancelButton.Name = "btnCancelar"
    Me.CancelButton.PressedAppearance = Appearance34
    Me.CancelButton.Size = New System.Drawing.Size(135, 37)
    Me.CancelButton.TabIndex = 1
    Me.CancelButton.Text = "CANCELAR"
    Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
    '
    'AcceptButton
    '
    Me.AcceptButton.Appearance = Appearance1
    Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
    Me.AcceptButton.ConHover = True
    Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
    Me.AcceptButton.Image = Nothing
    Me.AcceptButton.Location = New System.Drawing.Point(323, 20)
    Me.AcceptButton.Name = "btnAceptar"
    Me.AcceptButton.PressedAppearance = Appearance1
    Me.AcceptButton.Size = New System.Drawing.Size(135, 37)
    Me.AcceptButton.TabIndex = 0
    Me.AcceptButton.Text = "ACEPTAR"
    Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
    '
    'DeliveryNoteDataSet
    '
    Me.DeliveryNoteDataSet.DataSetName = "DsAlbaranesC"
    Me.DeliveryNoteDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'DeliveryNoteBindingSource
    '
    Me.DeliveryNoteBindingSource.DataMember = "AlbaranesC_Cabecera"
    Me.DeliveryNoteBindingSource.DataSource = Me.DeliveryNoteDataSet
    '
    'UG1
    '
    Me.UG1.ArribaAbajo = False
    Me.UG1.AsignarLayoutEdicion = True
    Me.UG1.AsignarLayoutLectura = False
    Me.UG1.BloquearEdicion = False
    Me.UG1.DataSource = Me.DeliveryNoteBindingSource
    Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.UG1.DisplayLayout.Appearance = Appearance35
    UG_Albaranes_C_Cabecera_Band0_Column0.Header.VisiblePosition = 0
    UG_Albaranes_C_Cabecera_Band0_Column1.Header.VisiblePosition = 1
    UG_Albaranes_C_Cabecera_Band0_Column2.Header.VisiblePosition = 2
    UG_Albaranes_C_Cabecera_Band0_Column3.Header.VisiblePosition = 3
    UG_Albaranes_C_Cabecera_Band0_Column4.Header.VisiblePosition = 4
    UG_Albaranes_C_Cabecera_Band0_Column5.Header.VisiblePosition = 6
    UG_Albaranes_C_Cabecera_Band0_Column6.Header.VisiblePosition = 7
    UG_Albaranes_C_Cabecera_Band0_Column7.Header.VisiblePosition = 8
    UG_Albaranes_C_Cabecera_Band0_Column8.Header.VisiblePosition = 9
    UG_Albaranes_C_Cabecera_Band0_Column9.Header.VisiblePosition = 10
    UG_Albaranes_C_Cabecera_Band0_Column10.Header.VisiblePosition = 11
    UG_Albaranes_C_Cabecera_Band0_Column11.Header.VisiblePosition = 12
    UG_Albaranes_C_Cabecera_Band0_Column12.Header.VisiblePosition = 13
    UG_Albaranes_C_Cabecera_Band0_Column13.Header.VisiblePosition = 14
    UG_Albaranes_C_Cabecera_Band0_Column14.Header.VisiblePosition = 15
    UG_Albaranes_C_Cabecera_Band0_Column15.Header.VisiblePosition = 16
    UG_Albaranes_C_Cabecera_Band0_Column16.Header.VisiblePosition = 17
    UG_Albaranes_C_Cabecera_Band0_Column17.Header.VisiblePosition = 18
    UG_Albaranes_C_Cabecera_Band0_Column18.Header.VisiblePosition = 19
    UG_Albaranes_C_Cabecera_Band0_Column19.Header.VisiblePosition = 20
    UG_Albaranes_C_Cabecera_Band0_Column20.Header.VisiblePosition = 21
    UG_Albaranes_C_Cabecera_Band0_Column21.Header.VisiblePosition = 22
    UG_Albaranes_C_Cabecera_Band0_Column22.Header.VisiblePosition = 23
    UG_Albaranes_C_Cabecera_Band0_Column23.Header.VisiblePosition = 24
    UG_Albaranes_C_Cabecera_Band0_Column24.Header.VisiblePosition = 25
    UG_Albaranes_C_Cabecera_Band0_Column25.Header.VisiblePosition = 26
    UG_Albaranes_C_Cabecera_Band0_Column26.Header.VisiblePosition = 27
    UG_Albaranes_C_Cabecera_Band0_Column27.Header.VisiblePosition = 28
    UG_Albaranes_C_Cabecera_Band0_Column28.Header.VisiblePosition = 29
    UG_Albaranes_C_Cabecera_Band0_Column29.Header.VisiblePosition = 30
    UG_Albaranes_C_Cabecera_Band0_Column30.Header.VisiblePosition = 31
    UG_Albaranes_C_Cabecera_Band0_Column31.Header.VisiblePosition = 32
    UG_Albaranes_C_Cabecera_Band0_Column32.Header.VisiblePosition = 33
    UG_Albaranes_C_Cabecera_Band0_Column33.Header.VisiblePosition = 34
    UG_Albaranes_C_Cabecera_Band0_Column34.Header.VisiblePosition = 35
    UG_Albaranes_C_Cabecera_Band0_Column35.Header.VisiblePosition = 36
    UG_Albaranes_C_Cabecera_Band0_Column36.Header.VisiblePosition = 37
    UG_Albaranes_C_Cabecera_Band0_Column37.Header.VisiblePosition = 38
    UG_Albaranes_C_Cabecera_Band0_Column38.Header.VisiblePosition = 39
    UG_Albaranes_C_Cabecera_Band0_Column39.Header.VisiblePosition = 40
    UG_Albaranes_C_Cabecera_Band0_Column40.Header.VisiblePosition = 41
    UG_Albaranes_C_Cabecera_Band0_Column41.Header.VisiblePosition = 42
    UG_Albaranes_C_Cabecera_Band0_Column42.Header.VisiblePosition = 43
    UG_Albaranes_C_Cabecera_Band0_Column43.Header.VisiblePosition = 5
    UG_Albaranes_C_Cabecera_Band0_Column44.Header.VisiblePosition = 44
    UG_Albaranes_C_Cabecera_Band0_Column45.Header.VisiblePosition = 45
    UG_Albaranes_C_Cabecera_Band0_Column46.Header.VisiblePosition = 46
    UG_Albaranes_C_Cabecera_Band0_Column47.Header.VisiblePosition = 47
    UG_Albaranes_C_Cabecera_Band0_Column48.Header.VisiblePosition = 48
    UG_Albaranes_C_Cabecera_Band0_Column49.Header.VisiblePosition = 49
    UG_Albaranes_C_Cabecera_Band0_Column50.Header.VisiblePosition = 50
    UG_Albaranes_C_Cabecera_Band0_Column51.Header.VisiblePosition = 51
    UG_Albaranes_C_Cabecera_Band0_Column52.Header.VisiblePosition = 52
    UG_Albaranes_C_Cabecera_Band0_Column53.Header.VisiblePosition = 53
    UG_Albaranes_C_Cabecera_Band0_Column54.Header.VisiblePosition = 54
    UG_Albaranes_C_Cabecera_Band0.Columns.AddRange(New Object() {UG_Albaranes_C_Cabecera_Band0_Column0, UG_Albaranes_C_Cabecera_Band0_Column1, UG_Albaranes_C_Cabecera_Band0_Column2, UG_Albaranes_C_Cabecera_Band0_Column3, UG_Albaranes_C_Cabecera_Band0_Column4, UG_Albaranes_C_Cabecera_Band0_Column5, UG_Albaranes_C_Cabecera_Band0_Column6, UG_Albaranes_C_Cabecera_Band0_Column7, UG_Albaranes_C_Cabecera_Band0_Column8, UG_Albaranes_C_Cabecera_Band0_Column9, UG_Albaranes_C_Cabecera_Band0_Column10, UG_Albaranes_C_Cabecera_Band0_Column11, UG_Albaranes_C_Cabecera_Band0_Column12, UG_Albaranes_C_Cabecera_Band0_Column13, UG_Albaranes_C_Cabecera_Band0_Column14, UG_Albaranes_C_Cabecera_Band0_Column15, UG_Albaranes_C_Cabecera_Band0_Column16, UG_Albaranes_C_Cabecera_Band0_Column17, UG_Albaranes_C_Cabecera_Band0_Column18, UG_Albaranes_C_Cabecera_Band0_Column19, UG_Albaranes_C_Cabecera_Band0_Column20, UG_Albaranes_C_Cabecera_Band0_Column21, UG_Albaranes_C_Cabecera_Band0_Column22, UG_Albaranes_C_Cabecera_Band0_Column23, UG_Albaranes_C_Cabecera_Band0_Column24, UG_Albaranes_C_Cabecera_Band0_Column25, UG_Albaranes_C_Cabecera_Band0_Column26, UG_Albaranes_C_Cabecera_Band0_Column27, UG_Albaranes_C_Cabecera_Band0_Column28, UG_Albaranes_C_Cabecera_Band0_Column29, UG_Albaranes_C_Cabecera_Band0_Column30, UG_Albaranes_C_Cabecera_Band0_Column31, UG_Albaranes_C_Cabecera_Band0_Column32, UG_Albaranes_C_Cabecera_Band0_Column33, UG_Albaranes_C_Cabecera_Band0_Column34, UG_Albaranes_C_Cabecera_Band0_Column35, UG_Albaranes_C_Cabecera_Band0_Column36, UG_Albaranes_C_Cabecera_Band0_Column37, UG_Albaranes_C_Cabecera_Band0_Column38, UG_Albaranes_C_Cabecera_Band0_Column39, UG_Albaranes_C_Cabecera_Band0_Column40, UG_Albaranes_C_Cabecera_Band0_Column41, UG_Albaranes_C_Cabecera_Band0_Column42, UG_Albaranes_C_Cabecera_Band0_Column43, UG_Albaranes_C_Cabecera_Band0_Column44, UG_Albaranes_C_Cabecera_Band0_Column45, UG_Albaranes_C_Cabecera_Band0_Column46, UG_Albaranes_C_Cabecera_Band0_Column47, UG_Albaranes_C_Cabecera_Band0_Column48, UG_Albaranes_C_Cabecera_Band0_Column49, UG_Albaranes_C_Cabecera_Band0_Column50, UG_Albaranes_C_Cabecera_Band0_Column51, UG_Albaranes_C_Cabecera_Band0_Column52, UG_Albaranes_C_Cabecera_Band0_Column53, UG_Albaranes_C_Cabecera_Band0_Column54})
    UG_Albaranes_C_Cabecera_Band1_Column0.Header.VisiblePosition = 0
    UG_Albaranes_C_Cabecera_Band1_Column1.Header.VisiblePosition = 1
    UG_Albaranes_C_Cabecera_Band1_Column2.Header.VisiblePosition = 2
    UG_Albaranes_C_Cabecera_Band1_Column3.Header.VisiblePosition = 3
    UG_Albaranes_C_Cabecera_Band1_Column4.Header.VisiblePosition = 4
    UG_Albaranes_C_Cabecera_Band1_Column5.Header.VisiblePosition = 5
    UG_Albaranes_C_Cabecera_Band1_Column6.Header.VisiblePosition = 6
    UG_Albaranes_C_Cabecera_Band1_Column7.Header.VisiblePosition = 7
    UG_Albaranes_C_Cabecera_Band1_Column8.Header.VisiblePosition = 8
    UG_Albaranes_C_Cabecera_Band1_Column9.Header.VisiblePosition = 9
    UG_Albaranes_C_Cabecera_Band1_Column10.Header.VisiblePosition = 10
    UG_Albaranes_C_Cabecera_Band1_Column11.Header.VisiblePosition = 11
    UG_Albaranes_C_Cabecera_Band1_Column12.Header.VisiblePosition = 12
    UG_Albaranes_C_Cabecera_Band1_Column13.Header.VisiblePosition = 13
    UG_Albaranes_C_Cabecera_Band1_Column14.Header.VisiblePosition = 15
    UG_Albaranes_C_Cabecera_Band1_Column15.Header.VisiblePosition = 14
    UG_Albaranes_C_Cabecera_Band1_Column16.Header.VisiblePosition = 16
    UG_Albaranes_C_Cabecera_Band1_Column17.Header.VisiblePosition = 17
    UG_Albaranes_C_Cabecera_Band1_Column18.Header.VisiblePosition = 18
    UG_Albaranes_C_Cabecera_Band1_Column19.Header.VisiblePosition = 19
    UG_Albaranes_C_Cabecera_Band1_Column20.Header.VisiblePosition = 20
    UG_Albaranes_C_Cabecera_Band1_Column21.Header.VisiblePosition = 21
    UG_Albaranes_C_Cabecera_Band1_Column22.Header.VisiblePosition = 22
    UG_Albaranes_C_Cabecera_Band1_Column23.Header.VisiblePosition = 23
    UG_Albaranes_C_Cabecera_Band1_Column24.Header.VisiblePosition = 24
    UG_Albaranes_C_Cabecera_Band1_Column25.Header.VisiblePosition = 25
    UG_Albaranes_C_Cabecera_Band1_Column26.Header.VisiblePosition = 26
    UG_Albaranes_C_Cabecera_Band1_Column27.Header.VisiblePosition = 27
    UG_Albaranes_C_Cabecera_Band1_Column28.Header.VisiblePosition = 28
    UG_Albaranes_C_Cabecera_Band1_Column29.Header.VisiblePosition = 29
    UG_Albaranes_C_Cabecera_Band1_Column30.Header.VisiblePosition = 30
    UG_Albaranes_C_Cabecera_Band1_Column31.Header.VisiblePosition = 31
    UG_Albaranes_C_Cabecera_Band1_Column32.Header.VisiblePosition = 32
    UG_Albaranes_C_Cabecera_Band1_Column33.Header.VisiblePosition = 33
    UG_Albaranes_C_Cabecera_Band1_Column34.Header.VisiblePosition = 34
    UG_Albaranes_C_Cabecera_Band1_Column35.Header.VisiblePosition = 35
    UG_Albaranes_C_Cabecera_Band1_Column36.Header.VisiblePosition = 36
    UG_Albaranes_C_Cabecera_Band1_Column37.Header.VisiblePosition = 37
    UG_Albaranes_C_Cabecera_Band1.Columns.AddRange(New Object() {UG_Albaranes_C_Cabecera_Band1_Column0, UG_Albaranes_C_Cabecera_Band1_Column1, UG_Albaranes_C_Cabecera_Band1_Column2, UG_Albaranes_C_Cabecera_Band1_Column3, UG_Albaranes_C_Cabecera_Band1_Column4, UG_Albaranes_C_Cabecera_Band1_Column5, UG_Albaranes_C_Cabecera_Band1_Column6, UG_Albaranes_C_Cabecera_Band1_Column7, UG_Albaranes_C_Cabecera_Band1_Column8, UG_Albaranes_C_Cabecera_Band1_Column9, UG_Albaranes_C_Cabecera_Band1_Column10, UG_Albaranes_C_Cabecera_Band1_Column11, UG_Albaranes_C_Cabecera_Band1_Column12, UG_Albaranes_C_Cabecera_Band1_Column13, UG_Albaranes_C_Cabecera_Band1_Column14, UG_Albaranes_C_Cabecera_Band1_Column15, UG_Albaranes_C_Cabecera_Band1_Column16, UG_Albaranes_C_Cabecera_Band1_Column17, UG_Albaranes_C_Cabecera_Band1_Column18, UG_Albaranes_C_Cabecera_Band1_Column19, UG_Albaranes_C_Cabecera_Band1_Column20, UG_Albaranes_C_Cabecera_Band1_Column21, UG_Albaranes_C_Cabecera_Band1_Column22, UG_Albaranes_C_Cabecera_Band1_Column23, UG_Albaranes_C_Cabecera_Band1_Column24, UG_Albaranes_C_Cabecera_Band1_Column25, UG_Albaranes_C_Cabecera_Band1_Column26, UG_Albaranes_C_Cabecera_Band1_Column27, UG_Albaranes_C_Cabecera_Band1_Column28, UG_Albaranes_C_Cabecera_Band1_Column29, UG_Albaranes_C_Cabecera_Band1_Column30, UG_Albaranes_C_Cabecera_Band1_Column31, UG_Albaranes_C_Cabecera_Band1_Column32, UG_Albaranes_C_Cabecera_Band1_Column33, UG_Albaranes_C_Cabecera_Band1_Column34, UG_Albaranes_C_Cabecera_Band1_Column35, UG_Albaranes_C_Cabecera_Band1_Column36, UG_Albaranes_C_Cabecera_Band1_Column37})
    UG_Albaranes_C_Cabecera_Band2_Column0.Header.VisiblePosition = 0
    UG_Albaranes_C_Cabecera_Band2_Column1.Header.VisiblePosition = 1
    UG_Albaranes_C_Cabecera_Band2_Column2.Header.VisiblePosition = 2
    UG_Albaranes_C_Cabecera_Band2_Column3.Header.VisiblePosition = 3
    UG_Albaranes_C_Cabecera_Band2_Column4.Header.VisiblePosition = 4
    UG_Albaranes_C_Cabecera_Band2_Column5.Header.VisiblePosition = 5
    UG_Albaranes_C_Cabecera_Band2_Column6.Header.VisiblePosition = 6
    UG_Albaranes_C_Cabecera_Band2.Columns.AddRange(New Object() {UG_Albaranes_C_Cabecera_Band2_Column0, UG_Albaranes_C_Cabecera_Band2_Column1, UG_Albaranes_C_Cabecera_Band2_Column2, UG_Albaranes_C_Cabecera_Band2_Column3, UG_Albaranes_C_Cabecera_Band2_Column4, UG_Albaranes_C_Cabecera_Band2_Column5, UG_Albaranes_C_Cabecera_Band2_Column6})
    UG_Albaranes_C_Cabecera_Band3_Column0.Header.VisiblePosition = 0
    UG_Albaranes_C_Cabecera_Band3_Column1.Header.VisiblePosition = 1
    UG_Albaranes_C_Cabecera_Band3_Column2.Header.VisiblePosition = 2
    UG_Albaranes_C_Cabecera_Band3_Column3.Header.VisiblePosition = 3
    UG_Albaranes_C_Cabecera_Band3_Column4.Header.VisiblePosition = 4
    UG_Albaranes_C_Cabecera_Band3_Column5.Header.VisiblePosition = 5
    UG_Albaranes_C_Cabecera_Band3_Column6.Header.VisiblePosition = 6
    UG_Albaranes_C_Cabecera_Band3_Column7.Header.VisiblePosition = 7
    UG_Albaranes_C_Cabecera_Band3_Column8.Header.VisiblePosition = 8
    UG_Albaranes_C_Cabecera_Band3_Column9.Header.VisiblePosition = 9
    UG_Albaranes_C_Cabecera_Band3.Columns.AddRange(New Object() {UG_Albaranes_C_Cabecera_Band3_Column0, UG_Albaranes_C_Cabecera_Band3_Column1, UG_Albaranes_C_Cabecera_Band3_Column2, UG_Albaranes_C_Cabecera_Band3_Column3, UG_Albaranes_C_Cabecera_Band3_Column4, UG_Albaranes_C_Cabecera_Band3_Column5, UG_Albaranes_C_Cabecera_Band3_Column6, UG_Albaranes_C_Cabecera_Band3_Column7, UG_Albaranes_C_Cabecera_Band3_Column8, UG_Albaranes_C_Cabecera_Band3_Column9})
    Me.UG1.DisplayLayout.BandsSerializer.Add(UG_Albaranes_C_Cabecera_Band0)
    Me.UG1.DisplayLayout.BandsSerializer.Add(UG_Albaranes_C_Cabecera_Band1)
    Me.UG1.DisplayLayout.BandsSerializer.Add(UG_Albaranes_C_Cabecera_Band2)
    Me.UG1.DisplayLayout.BandsSerializer.Add(UG_Albaranes_C_Cabecera_Band3)
    Me.UG1.DisplayLayout.MaxColScrollRegions = 1
    Me.UG1.DisplayLayout.MaxRowScrollRegions = 1
    Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
    Appearance2.ForeColor = System.Drawing.Color.Black
    Me.UG1.DisplayLayout.Override.ActiveRowAppearance = Appearance2
    Me.UG1.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
    Appearance3.BackColor = System.Drawing.Color.White
    Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
    Me.UG1.DisplayLayout.Override.FixedRowAppearance = Appearance3
    Appearance4.BackColor = System.Drawing.Color.White
    Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
    Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
    Me.UG1.DisplayLayout.Override.HeaderAppearance = Appearance4
    Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
    Me.UG1.DisplayLayout.Override.RowAlternateAppearance = Appearance5
    Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.UG1.DisplayLayout.Override.RowAppearance = Appearance6
    Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.UG1.DisplayLayout.Override.RowSelectorAppearance = Appearance7
    Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
    ScrollBarLook56.Appearance = Appearance8
    Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
    ScrollBarLook56.ThumbAppearance = Appearance10
    Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
    ScrollBarLook56.TrackAppearance = Appearance11
    Me.UG1.DisplayLayout.ScrollBarLook = ScrollBarLook56
    Me.UG1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UG1.Location = New System.Drawing.Point(3, 5)
    Me.UG1.Name = "UG1"
    Me.UG1.Size = New System.Drawing.Size(409, 220)
    Me.UG1.TabIndex = 5
    '
    'UG2
    '
    Me.UG2.ArribaAbajo = False
    Me.UG2.AsignarLayoutEdicion = True
    Me.UG2.AsignarLayoutLectura = False
    Me.UG2.BloquearEdicion = False
    Me.UG2.DataSource = Me.DeliveryNoteBindingSource
    Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.UG2.DisplayLayout.Appearance = Appearance12
    UG2_Albaranes_C_Cabecera_Band0_Column0.Header.VisiblePosition = 0
    UG2_Albaranes_C_Cabecera_Band0_Column1.Header.VisiblePosition = 1
    UG2_Albaranes_C_Cabecera_Band0_Column2.Header.VisiblePosition = 2
    UG2_Albaranes_C_Cabecera_Band0_Column3.Header.VisiblePosition = 3
    UG2_Albaranes_C_Cabecera_Band0_Column4.Header.VisiblePosition = 4
    UG2_Albaranes_C_Cabecera_Band0_Column5.Header.VisiblePosition = 6
    UG2_Albaranes_C_Cabecera_Band0_Column6.Header.VisiblePosition = 7
    UG2_Albaranes_C_Cabecera_Band0_Column7.Header.VisiblePosition = 8
    UG2_Albaranes_C_Cabecera_Band0_Column8.Header.VisiblePosition = 9
    UG2_Albaranes_C_Cabecera_Band0_Column9.Header.VisiblePosition = 10
    UG2_Albaranes_C_Cabecera_Band0_Column10.Header.VisiblePosition = 11
    UG2_Albaranes_C_Cabecera_Band0_Column11.Header.VisiblePosition = 12
    UG2_Albaranes_C_Cabecera_Band0_Column12.Header.VisiblePosition = 13
    UG2_Albaranes_C_Cabecera_Band0_Column13.Header.VisiblePosition = 14
    UG2_Albaranes_C_Cabecera_Band0_Column14.Header.VisiblePosition = 15
    UG2_Albaranes_C_Cabecera_Band0_Column15.Header.VisiblePosition = 16
    UG2_Albaranes_C_Cabecera_Band0_Column16.Header.VisiblePosition = 17
    UG2_Albaranes_C_Cabecera_Band0_Column17.Header.VisiblePosition = 18
    UG2_Albaranes_C_Cabecera_Band0_Column18.Header.VisiblePosition = 19
    UG2_Albaranes_C_Cabecera_Band0_Column19.Header.VisiblePosition = 20
    UG2_Albaranes_C_Cabecera_Band0_Column20.Header.VisiblePosition = 21
    UG2_Albaranes_C_Cabecera_Band0_Column21.Header.VisiblePosition = 22
    UG2_Albaranes_C_Cabecera_Band0_Column22.Header.VisiblePosition = 23
    UG2_Albaranes_C_Cabecera_Band0_Column23.Header.VisiblePosition = 24
    UG2_Albaranes_C_Cabecera_Band0_Column24.Header.VisiblePosition = 25
    UG2_Albaranes_C_Cabecera_Band0_Column25.Header.VisiblePosition = 26
    UG2_Albaranes_C_Cabecera_Band0_Column26.Header.VisiblePosition = 27
    UG2_Albaranes_C_Cabecera_Band0_Column27.Header.VisiblePosition = 28
    UG2_Albaranes_C_Cabecera_Band0_Column28.Header.VisiblePosition = 29
    UG2_Albaranes_C_Cabecera_Band0_Column29.Header.VisiblePosition = 30
    UG2_Albaranes_C_Cabecera_Band0_Column30.Header.VisiblePosition = 31
    UG2_Albaranes_C_Cabecera_Band0_Column31.Header.VisiblePosition = 32
    UG2_Albaranes_C_Cabecera_Band0_Column32.Header.VisiblePosition = 33
    UG2_Albaranes_C_Cabecera_Band0_Column33.Header.VisiblePosition = 34
    UG2_Albaranes_C_Cabecera_Band0_Column34.Header.VisiblePosition = 35
    UG2_Albaranes_C_Cabecera_Band0_Column35.Header.VisiblePosition = 36
    UG2_Albaranes_C_Cabecera_Band0_Column36.Header.VisiblePosition = 37
    UG2_Albaranes_C_Cabecera_Band0_Column37.Header.VisiblePosition = 38
    UG2_Albaranes_C_Cabecera_Band0_Column38.Header.VisiblePosition = 39
    UG2_Albaranes_C_Cabecera_Band0_Column39.Header.VisiblePosition = 40
    UG2_Albaranes_C_Cabecera_Band0_Column40.Header.VisiblePosition = 41
    UG2_Albaranes_C_Cabecera_Band0_Column41.Header.VisiblePosition = 42
    UG2_Albaranes_C_Cabecera_Band0_Column42.Header.VisiblePosition = 43
    UG2_Albaranes_C_Cabecera_Band0_Column43.Header.VisiblePosition = 5
    UG2_Albaranes_C_Cabecera_Band0_Column44.Header.VisiblePosition = 44
    UG2_Albaranes_C_Cabecera_Band0_Column45.Header.VisiblePosition = 45
    UG2_Albaranes_C_Cabecera_Band0_Column46.Header.VisiblePosition = 46
    UG2_Albaranes_C_Cabecera_Band0_Column47.Header.VisiblePosition = 47
    UG2_Albaranes_C_Cabecera_Band0_Column48.Header.VisiblePosition = 48
    UG2_Albaranes_C_Cabecera_Band0_Column49.Header.VisiblePosition = 49
    UG2_Albaranes_C_Cabecera_Band0_Column50.Header.VisiblePosition = 50
    UG2_Albaranes_C_Cabecera_Band0_Column51.Header.VisiblePosition = 51
    UG2_Albaranes_C_Cabecera_Band0_Column52.Header.VisiblePosition = 52
    UG2_Albaranes_C_Cabecera_Band0_Column53.Header.VisiblePosition = 53
    UG2_Albaranes_C_Cabecera_Band0_Column54.Header.VisiblePosition = 54
    UG2_Albaranes_C_Cabecera_Band0.Columns.AddRange(New Object() {UG2_Albaranes_C_Cabecera_Band0_Column0, UG2_Albaranes_C_Cabecera_Band0_Column1, UG2_Albaranes_C_Cabecera_Band0_Column2, UG2_Albaranes_C_Cabecera_Band0_Column3, UG2_Albaranes_C_Cabecera_Band0_Column4, UG2_Albaranes_C_Cabecera_Band0_Column5, UG2_Albaranes_C_Cabecera_Band0_Column6, UG2_Albaranes_C_Cabecera_Band0_Column7, UG2_Albaranes_C_Cabecera_Band0_Column8, UG2_Albaranes_C_Cabecera_Band0_Column9, UG2_Albaranes_C_Cabecera_Band0_Column10, UG2_Albaranes_C_Cabecera_Band0_Column11, UG2_Albaranes_C_Cabecera_Band0_Column12, UG2_Albaranes_C_Cabecera_Band0_Column13, UG2_Albaranes_C_Cabecera_Band0_Column14, UG2_Albaranes_C_Cabecera_Band0_Column15, UG2_Albaranes_C_Cabecera_Band0_Column16, UG2_Albaranes_C_Cabecera_Band0_Column17, UG2_Albaranes_C_Cabecera_Band0_Column18, UG2_Albaranes_C_Cabecera_Band0_Column19, UG2_Albaranes_C_Cabecera_Band0_Column20, UG2_Albaranes_C_Cabecera_Band0_Column21, UG2_Albaranes_C_Cabecera_Band0_Column22, UG2_Albaranes_C_Cabecera_Band0_Column23, UG2_Albaranes_C_Cabecera_Band0_Column24, UG2_Albaranes_C_Cabecera_Band0_Column25, UG2_Albaranes_C_Cabecera_Band0_Column26, UG2_Albaranes_C_Cabecera_Band0_Column27, UG2_Albaranes_C_Cabecera_Band0_Column28, UG2_Albaranes_C_Cabecera_Band0_Column29, UG2_Albaranes_C_Cabecera_Band0_Column30, UG2_Albaranes_C_Cabecera_Band0_Column31, UG2_Albaranes_C_Cabecera_Band0_Column32, UG2_Albaranes_C_Cabecera_Band0_Column33, UG2_Albaranes_C_Cabecera_Band0_Column34, UG2_Albaranes_C_Cabecera_Band0_Column35, UG2_Albaranes_C_Cabecera_Band0_Column36, UG2_Albaranes_C_Cabecera_Band0_Column37, UG2_Albaranes_C_Cabecera_Band0_Column38, UG2_Albaranes_C_Cabecera_Band0_Column39, UG2_Albaranes_C_Cabecera_Band0_Column40, UG2_Albaranes_C_Cabecera_Band0_Column41, UG2_Albaranes_C_Cabecera_Band0_Column42, UG2_Albaranes_C_Cabecera_Band0_Column43, UG2_Albaranes_C_Cabecera_Band0_Column44, UG2_Albaranes_C_Cabecera_Band0_Column45, UG2_Albaranes_C_Cabecera_Band0_Column46, UG2_Albaranes_C_Cabecera_Band0_Column47, UG2_Albaranes_C_Cabecera_Band0_Column48, UG2_Albaranes_C_Cabecera_Band0_Column49, UG2_Albaranes_C_Cabecera_Band0_Column50, UG2_Albaranes_C_Cabecera_Band0_Column51, UG2_Albaranes_C_Cabecera_Band0_Column52, UG2_Albaranes_C_Cabecera_Band0_Column53, UG2_Albaranes_C_Cabecera_Band0_Column54})
    UG2_Albaranes_C_Cabecera_Band1_Column0.Header.VisiblePosition = 0
    UG2_Albaranes_C_Cabecera_Band1_Column1.Header.VisiblePosition = 1
    UG2_Albaranes_C_Cabecera_Band1_Column2.Header.VisiblePosition = 2
    UG2_Albaranes_C_Cabecera_Band1_Column3.Header.VisiblePosition = 3
    UG2_Albaranes_C_Cabecera_Band1_Column4.Header.VisiblePosition = 4
    UG2_Albaranes_C_Cabecera_Band1_Column5.Header.VisiblePosition = 5
    UG2_Albaranes_C_Cabecera_Band1_Column6.Header.VisiblePosition = 6
    UG2_Albaranes_C_Cabecera_Band1_Column7.Header.VisiblePosition = 7
    UG2_Albaranes_C_Cabecera_Band1_Column8.Header.VisiblePosition = 8
    UG2_Albaranes_C_Cabecera_Band1_Column9.Header.VisiblePosition = 9
    UG2_Albaranes_C_Cabecera_Band1_Column10.Header.VisiblePosition = 10
    UG2_Albaranes_C_Cabecera_Band1_Column11.Header.VisiblePosition = 11
    UG2_Albaranes_C_Cabecera_Band1_Column12.Header.VisiblePosition = 12
    UG2_Albaranes_C_Cabecera_Band1_Column13.Header.VisiblePosition = 13
    UG2_Albaranes_C_Cabecera_Band1_Column14.Header.VisiblePosition = 15
    UG2_Albaranes_C_Cabecera_Band1_Column15.Header.VisiblePosition = 14
    UG2_Albaranes_C_Cabecera_Band1_Column16.Header.VisiblePosition = 16
    UG2_Albaranes_C_Cabecera_Band1_Column17.Header.VisiblePosition = 17
    UG2_Albaranes_C_Cabecera_Band1_Column18.Header.VisiblePosition = 18
    UG2_Albaranes_C_Cabecera_Band1_Column19.Header.VisiblePosition = 19
    UG2_Albaranes_C_Cabecera_Band1_Column20.Header.VisiblePosition = 20
    UG2_Albaranes_C_Cabecera_Band1_Column21.Header.VisiblePosition = 21
    UG2_Albaranes_C_Cabecera_Band1_Column22.Header.VisiblePosition = 22
    UG2_Albaranes_C_Cabecera_Band1_Column23.Header.VisiblePosition = 23
    UG2_Albaranes_C_Cabecera_Band1_Column24.Header.VisiblePosition = 24
    UG2_Albaranes_C_Cabecera_Band1_Column25.Header.VisiblePosition = 25
    UG2_Albaranes_C_Cabecera_Band1_Column26.Header.VisiblePosition = 26
    UG2_Albaranes_C_Cabecera_Band1_Column27.Header.VisiblePosition = 27
    UG2_Albaranes_C_Cabecera_Band1_Column28.Header.VisiblePosition = 28
    UG2_Albaranes_C_Cabecera_Band1_Column29.Header.VisiblePosition = 29
    UG2_Albaranes_C_Cabecera_Band1_Column30.Header.VisiblePosition = 30
    UG2_Albaranes_C_Cabecera_Band1_Column31.Header.VisiblePosition = 31
    UG2_Albaranes_C_Cabecera_Band1_Column32.Header.VisiblePosition = 32
    UG2_Albaranes_C_Cabecera_Band1_Column33.Header.VisiblePosition = 33
    UG2_Albaranes_C_Cabecera_Band1_Column34.Header.VisiblePosition = 34
    UG2_Albaranes_C_Cabecera_Band1_Column35.Header.VisiblePosition = 35
    UG2_Albaranes_C_Cabecera_Band1_Column36.Header.VisiblePosition = 36
    UG2_Albaranes_C_Cabecera_Band1_Column37.Header.VisiblePosition = 37
    UG2_Albaranes_C_Cabecera_Band1.Columns.AddRange(New Object() {UG2_Albaranes_C_Cabecera_Band1_Column0, UG2_Albaranes_C_Cabecera_Band1_Column1, UG2_Albaranes_C_Cabecera_Band1_Column2, UG2_Albaranes_C_Cabecera_Band1_Column3, UG2_Albaranes_C_Cabecera_Band1_Column4, UG2_Albaranes_C_Cabecera_Band1_Column5, UG2_Albaranes_C_Cabecera_Band1_Column6, UG2_Albaranes_C_Cabecera_Band1_Column7, UG2_Albaranes_C_Cabecera_Band1_Column8, UG2_Albaranes_C_Cabecera_Band1_Column9, UG2_Albaranes_C_Cabecera_Band1_Column10, UG2_Albaranes_C_Cabecera_Band1_Column11, UG2_Albaranes_C_Cabecera_Band1_Column12, UG2_Albaranes_C_Cabecera_Band1_Column13, UG2_Albaranes_C_Cabecera_Band1_Column14, UG2_Albaranes_C_Cabecera_Band1_Column15, UG2_Albaranes_C_Cabecera_Band1_Column16, UG2_Albaranes_C_Cabecera_Band1_Column17, UG2_Albaranes_C_Cabecera_Band1_Column18, UG2_Albaranes_C_Cabecera_Band1_Column19, UG2_Albaranes_C_Cabecera_Band1_Column20, UG2_Albaranes_C_Cabecera_Band1_Column21, UG2_Albaranes_C_Cabecera_Band1_Column22, UG2_Albaranes_C_Cabecera_Band1_Column23, UG2_Albaranes_C_Cabecera_Band1_Column24, UG2_Albaranes_C_Cabecera_Band1_Column25, UG2_Albaranes_C_Cabecera_Band1_Column26, UG2_Albaranes_C_Cabecera_Band1_Column27, UG2_Albaranes_C_Cabecera_Band1_Column28, UG2_Albaranes_C_Cabecera_Band1_Column29, UG2_Albaranes_C_Cabecera_Band1_Column30, UG2_Albaranes_C_Cabecera_Band1_Column31, UG2_Albaranes_C_Cabecera_Band1_Column32, UG2_Albaranes_C_Cabecera_Band1_Column33, UG2_Albaranes_C_Cabecera_Band1_Column34, UG2_Albaranes_C_Cabecera_Band1_Column35, UG2_Albaranes_C_Cabecera_Band1_Column36, UG2_Albaranes_C_Cabecera_Band1_Column37})
    UG2_Albaranes_C_Cabecera_Band2_Column0.Header.VisiblePosition = 0
    UG2_Albaranes_C_Cabecera_Band2_Column1.Header.VisiblePosition = 1
    UG2_Albaranes_C_Cabecera_Band2_Column2.Header.VisiblePosition = 2
    UG2_Albaranes_C_Cabecera_Band2_Column3.Header.VisiblePosition = 3
    UG2_Albaranes_C_Cabecera_Band2_Column4.Header.VisiblePosition = 4
    UG2_Albaranes_C_Cabecera_Band2_Column5.Header.VisiblePosition = 5
    UG2_Albaranes_C_Cabecera_Band2_Column6.Header.VisiblePosition = 6
    UG2_Albaranes_C_Cabecera_Band2.Columns.AddRange(New Object() {UG2_Albaranes_C_Cabecera_Band2_Column0, UG2_Albaranes_C_Cabecera_Band2_Column1, UG2_Albaranes_C_Cabecera_Band2_Column2, UG2_Albaranes_C_Cabecera_Band2_Column3, UG2_Albaranes_C_Cabecera_Band2_Column4, UG2_Albaranes_C_Cabecera_Band2_Column5, UG2_Albaranes_C_Cabecera_Band2_Column6})
    UG2_Albaranes_C_Cabecera_Band3_Column0.Header.VisiblePosition = 0
    UG2_Albaranes_C_Cabecera_Band3_Column1.Header.VisiblePosition = 1
    UG2_Albaranes_C_Cabecera_Band3_Column2.Header.VisiblePosition = 2
    UG2_Albaranes_C_Cabecera_Band3_Column3.Header.VisiblePosition = 3
    UG2_Albaranes_C_Cabecera_Band3_Column4.Header.VisiblePosition = 4
    UG2_Albaranes_C_Cabecera_Band3_Column5.Header.VisiblePosition = 5
    UG2_Albaranes_C_Cabecera_Band3_Column6.Header.VisiblePosition = 6
    UG2_Albaranes_C_Cabecera_Band3_Column7.Header.VisiblePosition = 7
    UG2_Albaranes_C_Cabecera_Band3_Column8.Header.VisiblePosition = 8
    UG2_Albaranes_C_Cabecera_Band3_Column9.Header.VisiblePosition = 9
    UG2_Albaranes_C_Cabecera_Band3.Columns.AddRange(New Object() {UG2_Albaranes_C_Cabecera_Band3_Column0, UG2_Albaranes_C_Cabecera_Band3_Column1, UG2_Albaranes_C_Cabecera_Band3_Column2, UG2_Albaranes_C_Cabecera_Band3_Column3, UG2_Albaranes_C_Cabecera_Band3_Column4, UG2_Albaranes_C_Cabecera_Band3_Column5, UG2_Albaranes_C_Cabecera_Band3_Column6, UG2_Albaranes_C_Cabecera_Band3_Column7, UG2_Albaranes_C_Cabecera_Band3_Column8, UG2_Albaranes_C_Cabecera_Band3_Column9})
    Me.UG2.DisplayLayout.BandsSerializer.Add(UG2_Albaranes_C_Cabecera_Band0)
    Me.UG2.DisplayLayout.BandsSerializer.Add(UG2_Albaranes_C_Cabecera_Band1)
    Me.UG2.DisplayLayout.BandsSerializer.Add(UG2_Albaranes_C_Cabecera_Band2)
    Me.UG2.DisplayLayout.BandsSerializer.Add(UG2_Albaranes_C_Cabecera_Band3)
    Me.UG2.DisplayLayout.MaxColScrollRegions = 1
    Me.UG2.DisplayLayout.MaxRowScrollRegions = 1
    Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
    Appearance9.ForeColor = System.Drawing.Color.Black
    Me.UG2.DisplayLayout.Override.ActiveRowAppearance = Appearance9
    Me.UG2.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
    Appearance13.BackColor = System.Drawing.Color.White
    Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
    Me.UG2.DisplayLayout.Override.FixedRowAppearance = Appearance13
    Appearance14.BackColor = System.Drawing.Color.White
    Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
    Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
    Me.UG2.DisplayLayout.Override.HeaderAppearance = Appearance14
    Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
    Me.UG2.DisplayLayout.Override.RowAlternateAppearance = Appearance15
    Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.UG2.DisplayLayout.Override.RowAppearance = Appearance16
    Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.UG2.DisplayLayout.Override.RowSelectorAppearance = Appearance17
    Appearance155.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
    ScrollBarLook57.Appearance = Appearance155
    Appearance156.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
    ScrollBarLook57.ThumbAppearance = Appearance156
    Appearance157.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
    ScrollBarLook57.TrackAppearance = Appearance157
    Me.UG2.DisplayLayout.ScrollBarLook = ScrollBarLook57
    Me.UG2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UG2.Location = New System.Drawing.Point(4, 5)
    Me.UG2.Name = "UG2"
    Me.UG2.Size = New System.Drawing.Size(409, 220)
    Me.UG2.TabIndex = 6
    '
    'MoveAllLeftButton
    '
    Me.MoveAllLeftButton.Appearance = Appearance158
    Me.MoveAllLeftButton.BackColor = System.Drawing.Color.Transparent
    Me.MoveAllLeftButton.ConHover = True
    Me.MoveAllLeftButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.MoveAllLeftButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
    Me.MoveAllLeftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.MoveAllLeftButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
    Me.MoveAllLeftButton.Image = Nothing
    Me.MoveAllLeftButton.Location = New System.Drawing.Point(12, 186)
    Me.MoveAllLeftButton.Name = "btn4"
    Me.MoveAllLeftButton.PressedAppearance = Appearance158
    Me.MoveAllLeftButton.Size = New System.Drawing.Size(60, 30)
    Me.MoveAllLeftButton.TabIndex = 3
    Me.MoveAllLeftButton.Text = "<<<"
    Me.MoveAllLeftButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.MoveAllLeftButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
    '
    'MoveLeftButton
    '
    Me.MoveLeftButton.Appearance = Appearance159
    Me.MoveLeftButton.BackColor = System.Drawing.Color.Transparent
    Me.MoveLeftButton.ConHover = True
    Me.MoveLeftButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.MoveLeftButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
    Me.MoveLeftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.MoveLeftButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
    Me.MoveLeftButton.Image = Nothing
    Me.MoveLeftButton.Location = New System.Drawing.Point(12, 150)
    Me.MoveLeftButton.Name = "btn3"
    Me.MoveLeftButton.PressedAppearance = Appearance159
    Me.MoveLeftButton.Size = New System.Drawing.Size(60, 30)
    Me.MoveLeftButton.TabIndex = 2
    Me.MoveLeftButton.Text = "<"
    Me.MoveLeftButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.MoveLeftButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
    '
    'MoveAllRightButton
    '
    Me.MoveAllRightButton.Appearance = Appearance160
    Me.MoveAllRightButton.BackColor = System.Drawing.Color.Transparent
    Me.MoveAllRightButton.ConHover = True
    Me.MoveAllRightButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.MoveAllRightButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
    Me.MoveAllRightButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.MoveAllRightButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
    Me.MoveAllRightButton.Image = Nothing
    Me.MoveAllRightButton.Location = New System.Drawing.Point(12, 83)
    Me.MoveAllRightButton.Name = "btn2"
    Me.MoveAllRightButton.PressedAppearance = Appearance160
    Me.MoveAllRightButton.Size = New System.Drawing.Size(60, 30)
    Me.MoveAllRightButton.TabIndex = 1
    Me.MoveAllRightButton.Text = ">>>"
    Me.MoveAllRightButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.MoveAllRightButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
    '
    'MoveRightButton
    '
    Me.MoveRightButton.Appearance = Appearance161
    Me.MoveRightButton.BackColor = System.Drawing.Color.Transparent
    Me.MoveRightButton.ConHover = True
    Me.MoveRightButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.MoveRightButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Azul
    Me.MoveRightButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.MoveRightButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
    Me.MoveRightButton.Image = Nothing
    Me.MoveRightButton.Location = New System.Drawing.Point(12, 47)
    Me.MoveRightButton.Name = "btn1"
    Me.MoveRightButton.PressedAppearance = Appearance161
    Me.MoveRightButton.Size = New System.Drawing.Size(60, 30)
    Me.MoveRightButton.TabIndex = 0
    Me.MoveRightButton.Text = ">"
    Me.MoveRightButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.MoveRightButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
    '
    'TotalDeliveryNoteLabel
    '
    Me.TotalDeliveryNoteLabel.AutoSize = True
    Me.TotalDeliveryNoteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TotalDeliveryNoteLabel.ForeColor = System.Drawing.Color.Black
    Me.TotalDeliveryNoteLabel.Location = New System.Drawing.Point(313, 8)
    Me.TotalDeliveryNoteLabel.Name = "Label6"
    Me.TotalDeliveryNoteLabel.Size = New System.Drawing.Size(81, 15)
    Me.TotalDeliveryNoteLabel.TabIndex = 7
    Me.TotalDeliveryNoteLabel.Text = "TOTAL ALBA."
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.Color.Black
    Me.Label5.Location = New System.Drawing.Point(211, 8)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(62, 15)
    Me.Label5.TabIndex = 6
    Me.Label5.Text = "TOTAL RE"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.Color.Black
    Me.Label4.Location = New System.Drawing.Point(109, 8)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(73, 15)
    Me.Label4.TabIndex = 5
    Me.Label4.Text = "TOTAL IVAS"
    '
    'TotalsLabel
    '
    Me.TotalsLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.TotalsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TotalsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TotalsLabel.ForeColor = System.Drawing.Color.Black
    Me.TotalsLabel.Location = New System.Drawing.Point(313, 34)
    Me.TotalsLabel.Name = "lblTotales"
    Me.TotalsLabel.Size = New System.Drawing.Size(96, 23)
    Me.TotalsLabel.TabIndex = 4
    Me.TotalsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.TotalsLabel.Value = Nothing
    Me.TotalsLabel.VerFechaLimite = New Date(CType(0, Long))
    '
    'ReLabel
    '
    Me.ReLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.ReLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ReLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReLabel.ForeColor = System.Drawing.Color.Black
    Me.ReLabel.Location = New System.Drawing.Point(211, 34)
    Me.ReLabel.Name = "lblRE"
    Me.ReLabel.Size = New System.Drawing.Size(96, 23)
    Me.ReLabel.TabIndex = 3
    Me.ReLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.ReLabel.Value = Nothing
    Me.ReLabel.VerFechaLimite = New Date(CType(0, Long))
    '
    'IvasLabel
    '
    Me.IvasLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.IvasLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.IvasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.IvasLabel.ForeColor = System.Drawing.Color.Black
    Me.IvasLabel.Location = New System.Drawing.Point(109, 34)
    Me.IvasLabel.Name = "lblIvas"
    Me.IvasLabel.Size = New System.Drawing.Size(96, 23)
    Me.IvasLabel.TabIndex = 2
    Me.IvasLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.IvasLabel.Value = Nothing
    Me.IvasLabel.VerFechaLimite = New Date(CType(0, Long))
    '
    'BasesLabel
    '
    Me.BasesLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.BasesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.BasesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BasesLabel.ForeColor = System.Drawing.Color.Black
    Me.BasesLabel.Location = New System.Drawing.Point(7, 34)
    Me.BasesLabel.Name = "lblBases"
    Me.BasesLabel.Size = New System.Drawing.Size(96, 23)
    Me.BasesLabel.TabIndex = 1
    Me.BasesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.BasesLabel.Value = Nothing
    Me.BasesLabel.VerFechaLimite = New Date(CType(0, Long))
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.Color.Black
    Me.Label3.Location = New System.Drawing.Point(7, 8)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(86, 15)
    Me.Label3.TabIndex = 0
    Me.Label3.Text = "TOTAL BASES"
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.White
    Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel1.Controls.Add(Me.UG1)
    Me.Panel1.Location = New System.Drawing.Point(6, 69)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(418, 231)
    Me.Panel1.TabIndex = 74
    '
    'Panel2
    '
    Me.Panel2.BackColor = System.Drawing.Color.White
    Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel2.Controls.Add(Me.UG2)
    Me.Panel2.Location = New System.Drawing.Point(511, 69)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(418, 231)
    Me.Panel2.TabIndex = 76
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
    Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label2.Location = New System.Drawing.Point(6, 37)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(418, 35)
    Me.Label2.TabIndex = 77
    Me.Label2.Text = "LISTA DE ALBARANES"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TransferTitleLabel
    '
    Me.TransferTitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
    Me.TransferTitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TransferTitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.TransferTitleLabel.Location = New System.Drawing.Point(511, 37)
    Me.TransferTitleLabel.Name = "Label7"
    Me.TransferTitleLabel.Size = New System.Drawing.Size(418, 35)
    Me.TransferTitleLabel.TabIndex = 78
    Me.TransferTitleLabel.Text = "ALBARANES A TRASPASAR"
    Me.TransferTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'ButtonPanel
    '
    Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
    Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ButtonPanel.Controls.Add(Me.CancelButton)
    Me.ButtonPanel.Controls.Add(Me.AcceptButton)
    Me.ButtonPanel.Location = New System.Drawing.Point(0, 306)
    Me.ButtonPanel.Name = "Panel3"
    Me.ButtonPanel.Size = New System.Drawing.Size(505, 79)
    Me.ButtonPanel.TabIndex = 79
    '
    'TotalsPanel
    '
    Me.TotalsPanel.BackColor = System.Drawing.Color.White
    Me.TotalsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TotalsPanel.Controls.Add(Me.TotalDeliveryNoteLabel)
    Me.TotalsPanel.Controls.Add(Me.Label3)
    Me.TotalsPanel.Controls.Add(Me.Label5)
    Me.TotalsPanel.Controls.Add(Me.BasesLabel)
    Me.TotalsPanel.Controls.Add(Me.Label4)
    Me.TotalsPanel.Controls.Add(Me.IvasLabel)
    Me.TotalsPanel.Controls.Add(Me.TotalsLabel)
    Me.TotalsPanel.Controls.Add(Me.ReLabel)
    Me.TotalsPanel.Location = New System.Drawing.Point(511, 306)
    Me.TotalsPanel.Name = "Panel4"
    Me.TotalsPanel.Size = New System.Drawing.Size(418, 73)
    Me.TotalsPanel.TabIndex = 80
    '
    'SupplierLabel
    '
    Me.SupplierLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.SupplierLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.SupplierLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SupplierLabel.Location = New System.Drawing.Point(6, 7)
    Me.SupplierLabel.Name = "lblProv"
    Me.SupplierLabel.Size = New System.Drawing.Size(923, 25)
    Me.SupplierLabel.TabIndex = 81
    Me.SupplierLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TransferButtonsPanel
    '
    Me.TransferButtonsPanel.BackColor = System.Drawing.Color.White
    Me.TransferButtonsPanel.Controls.Add(Me.MoveRightButton)
    Me.TransferButtonsPanel.Controls.Add(Me.MoveAllRightButton)
    Me.TransferButtonsPanel.Controls.Add(Me.MoveLeftButton)
    Me.TransferButtonsPanel.Controls.Add(Me.MoveAllLeftButton)
    Me.TransferButtonsPanel.Location = New System.Drawing.Point(425, 37)
    Me.TransferButtonsPanel.Name = "Panel5"
    Me.TransferButtonsPanel.Size = New System.Drawing.Size(85, 263)
    Me.TransferButtonsPanel.TabIndex = 82
    '
    'DeliveryNoteSelectorForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(935, 385)
    Me.Name = "FormAlbaSelector"
    Me.ShowInTaskbar = False
    Me.Text = "SELECCIÓN DE ALBARANES"
    Me.PanelPpal.ResumeLayout(False)
    CType(Me.DeliveryNoteDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DeliveryNoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UG1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UG2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel1.ResumeLayout(False)
    Me.Panel2.ResumeLayout(False)
    Me.ButtonPanel.ResumeLayout(False)
    Me.TotalsPanel.ResumeLayout(False)
    Me.TotalsPanel.PerformLayout()
    Me.TransferButtonsPanel.ResumeLayout(False)
    Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeliveryNoteDataSet As CapaDatos_Stocks.DsAlbaranesC
    Friend WithEvents DeliveryNoteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UG1 As CapaUtil.TellaNoGrid
    Friend WithEvents UG2 As CapaUtil.TellaNoGrid
    Friend WithEvents MoveAllLeftButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MoveLeftButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MoveAllRightButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MoveRightButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TotalDeliveryNoteLabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TotalsLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IvasLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BasesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TransferTitleLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalsPanel As System.Windows.Forms.Panel
    Friend WithEvents SupplierLabel As System.Windows.Forms.Label
    Friend WithEvents TransferButtonsPanel As System.Windows.Forms.Panel

End Class
