Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InactivarArticulosForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
     <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
    Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Articulos", -1)
    Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
    Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodFamilia")
    Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodSubfamilia")
    Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Inventariable")
    Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_IVA_Compra")
    Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Iniciales")
    Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Inicial")
    Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Compra")
    Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Compra")
    Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
    Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
    Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Proveedor_Por_Defecto")
    Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Envase_Unidad")
    Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Por_Caja")
    Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Por_Caja")
    Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Emitir_Etiqueta")
    Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descrip_Etiqueta_1")
    Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descrip_Etiqueta_2")
    Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descrip_Etiqueta_3")
    Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Proporcion_Ud_Superior")
    Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Venta_Ud_Superior")
    Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Escandallado")
    Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Autoescandallado")
    Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Escandalladas")
    Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Escandallo_A_PMC")
    Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Escandallo_A_UPC")
    Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambiar_PVP_Entrar_AlbaC")
    Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_Increm_Precio_1")
    Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_Increm_Precio_2")
    Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_Increm_Precio_3")
    Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_Increm_Precio_4")
    Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_Increm_Precio_5")
    Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Redondeo")
    Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Multiplo_Redondeo")
    Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("No_Dto_Compra_Calculo_Coste")
    Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambiar_Precio_Si_Result_Mayor_Actual")
    Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Coeficientes")
    Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Depto_Venta")
    Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Grafico")
    Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Abreviada")
    Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
    Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Display")
    Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
    Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Graf_Lin_1")
    Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Graf_Lin_2")
    Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Graf_Lin_3")
    Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color_Fondo")
    Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color_Letra")
    Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_IVA_Venta")
    Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impresora_Aux")
    Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Vendible")
    Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Descripcion_Libre")
    Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Confirmacion_Precio")
    Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Peso")
    Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Comisionable")
    Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Articulo_Dos_Por_Uno")
    Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_No_Imprimir_Ticket_Si_Cero")
    Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_No_Avisar_Si_Precio_O_Uds_Cero")
    Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Avisar_Modific_Precio_Peso")
    Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1")
    Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2")
    Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3")
    Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4")
    Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5")
    Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_Comision1")
    Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_Comision2")
    Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_Comision3")
    Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_Comision4")
    Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Por_Comision5")
    Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_1")
    Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Activar_Proporcion_2")
    Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Activar_Proporcion_3")
    Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Activar_Proporcion_4")
    Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Activar_Proporcion_5")
    Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Activar_Proporcion_6")
    Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Activar_Proporcion_7")
    Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Activar_Proporcion_8")
    Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Activar_Proporcion_9")
    Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_2")
    Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_3")
    Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_4")
    Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_5")
    Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_6")
    Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_7")
    Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_8")
    Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_9")
    Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_2")
    Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_3")
    Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_4")
    Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_5")
    Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_6")
    Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_7")
    Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_8")
    Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_9")
    Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_2")
    Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_3")
    Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_4")
    Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_5")
    Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_6")
    Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_7")
    Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_8")
    Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_9")
    Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_2")
    Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_3")
    Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_4")
    Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_5")
    Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_6")
    Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_7")
    Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_8")
    Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_9")
    Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_2")
    Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_3")
    Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_4")
    Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_5")
    Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_6")
    Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_7")
    Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_8")
    Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_9")
    Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_2")
    Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_3")
    Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_4")
    Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_5")
    Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_6")
    Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_7")
    Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_8")
    Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_9")
    Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_2")
    Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_3")
    Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_4")
    Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_5")
    Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_6")
    Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_7")
    Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_8")
    Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_9")
    Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_2")
    Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_3")
    Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_4")
    Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_5")
    Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_6")
    Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_7")
    Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_8")
    Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_9")
    Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Perfil_Comentario")
    Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Combinable")
    Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_1")
    Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_2")
    Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_3")
    Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_4")
    Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_5")
    Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_1")
    Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_2")
    Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_3")
    Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_4")
    Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_5")
    Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Activar_Siempre_Combinado")
    Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Obligatoriedad_Combinado")
    Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Asociacion_Combinado")
    Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Depto_Asoc_Combinado")
    Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Maxipantalla_Asoc_Combinado")
    Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Articulo_Con_Puntos")
    Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Extra")
    Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Por_Cada_X_Importe")
    Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Regalar_Y_Puntos")
    Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Articulo_Regalo")
    Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Necesarios_Articulo_Regalo")
    Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Modificado_Etiquetas")
    Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_PlatoDeMenu")
    Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoAsocMenu")
    Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoAsocFastFood")
    Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Combinado")
    Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UltimaFechaUPC")
    Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ActivarComentAuto")
    Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Modificable")
    Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Por_Cada_Unidad")
    Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Aplicar_x_Unidades")
    Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Tipo_Aplicar")
    Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Plu_Aplicar")
    Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Depar_Aplicar")
    Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Tipo_Precio_Aplicar")
    Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Desc_Texto_Oferta")
    Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Escandallo")
    Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
    Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil_Trazabilidad")
    Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Marca")
    Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_TipoArticulo")
    Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_Compras")
    Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo_Bloqueo_Compras")
    Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloqueo_Ventas")
    Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo_Bloqueo_Ventas")
    Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones_Factur")
    Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Articulo_Vendible_TPV")
    Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Articulo_Vendible_Gestion")
    Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuntoVerde_Por_Importe_Porcentaje")
    Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuntoVerde_Importe")
    Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuntoVerde_Porcentaje")
    Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuntoVerde_IncluirEnElPrecio")
    Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Coste_Manual_En_Ventas")
    Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_Manual")
    Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicial_Oferta")
    Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final_Oferta")
    Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Oferta_Activa")
    Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta1_Precio")
    Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta1_Dto")
    Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_Cada_x_Uds")
    Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_x_Uds_Regalo")
    Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_Plu_Regalo")
    Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_Descrip_Regalo")
    Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_Primeras_x_Uds")
    Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_TipoPrecio_Primeras")
    Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_Precio_Primeras")
    Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_Siguientes_x_Uds")
    Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_Precio_Siguientes")
    Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta4_Cada_x_Uds")
    Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta4_Precio")
    Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tara")
    Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ArticuloModificado")
    Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Entrada")
    Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Adulto_Menos")
    Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio_Consumicion")
    Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Consumiciones_Entrada")
    Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Apto_Menores")
    Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Con_Num_Serie")
    Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_TipoEntrada1")
    Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_TipoEntrada2")
    Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_TipoEntrada3")
    Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pedir_Relaciones_Publicas")
    Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Opcion_Impresion_Entradas")
    Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyo_Entradas")
    Dim UltraGridColumn230 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Opcion_Impresion_Consumiciones")
    Dim UltraGridColumn231 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Disenyo_Consumiciones")
    Dim UltraGridColumn232 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Prendas")
    Dim UltraGridColumn233 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Guardarropa")
    Dim UltraGridColumn234 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Impresiones_Guardarropa")
    Dim UltraGridColumn235 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_ConfigGuardarropa")
    Dim UltraGridColumn236 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoAsocTratamiento")
    Dim UltraGridColumn237 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoAsocBono")
    Dim UltraGridColumn238 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Producto_Servicio")
    Dim UltraGridColumn239 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descrip_Etiqueta_4")
    Dim UltraGridColumn240 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descrip_Etiqueta_5")
    Dim UltraGridColumn241 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descrip_Etiqueta_6")
    Dim UltraGridColumn242 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sumar_Restar_AlFinal")
    Dim UltraGridColumn243 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_1")
    Dim UltraGridColumn244 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_2")
    Dim UltraGridColumn245 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_3")
    Dim UltraGridColumn246 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_1")
    Dim UltraGridColumn247 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_2")
    Dim UltraGridColumn248 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_3")
    Dim UltraGridColumn249 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada")
    Dim UltraGridColumn250 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_ConRebajas")
    Dim UltraGridColumn251 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
    Dim UltraGridColumn252 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Precio_PorTyc")
    Dim UltraGridColumn253 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_1")
    Dim UltraGridColumn254 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_2")
    Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_DefinicionTyC_3")
    Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_1")
    Dim UltraGridColumn257 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_2")
    Dim UltraGridColumn258 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_DefinicionTyC_3")
    Dim UltraGridColumn259 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Control_Precios_Albaranes")
    Dim UltraGridColumn260 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Modelo")
    Dim UltraGridColumn261 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Libre1")
    Dim UltraGridColumn262 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Libre2")
    Dim UltraGridColumn263 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Libre3")
    Dim UltraGridColumn264 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Desde_x_Uds_1")
    Dim UltraGridColumn265 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Hasta_x_Uds_1")
    Dim UltraGridColumn266 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Precio_1")
    Dim UltraGridColumn267 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Descuento_1")
    Dim UltraGridColumn268 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Desde_x_Uds_2")
    Dim UltraGridColumn269 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Hasta_x_Uds_2")
    Dim UltraGridColumn270 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Precio_2")
    Dim UltraGridColumn271 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Descuento_2")
    Dim UltraGridColumn272 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Desde_x_Uds_3")
    Dim UltraGridColumn273 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Hasta_x_Uds_3")
    Dim UltraGridColumn274 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Precio_3")
    Dim UltraGridColumn275 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Descuento_3")
    Dim UltraGridColumn276 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Desde_x_Uds_4")
    Dim UltraGridColumn277 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Hasta_x_Uds_4")
    Dim UltraGridColumn278 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Precio_4")
    Dim UltraGridColumn279 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Descuento_4")
    Dim UltraGridColumn280 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoAsocSugerencias")
    Dim UltraGridColumn281 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Inactivo")
    Dim UltraGridColumn282 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anyadir_Incremento_IVA")
    Dim UltraGridColumn283 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trazabilidad_en_TPV")
    Dim UltraGridColumn284 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente_PrePedidos")
    Dim UltraGridColumn285 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Redondeo_PrePedidos")
    Dim UltraGridColumn286 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoAsocPack")
    Dim UltraGridColumn287 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoAsocPerfilSuplementos")
    Dim UltraGridColumn288 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Prefijo_Texto_Oferta")
    Dim UltraGridColumn289 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Web")
    Dim UltraGridColumn290 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ArticuloDestacable_Web")
    Dim UltraGridColumn291 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PerfilComentarios_Jalsavelnda")
    Dim UltraGridColumn292 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PerfilSuplementos_Jalsavelnda")
    Dim UltraGridColumn293 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Con_Alergias")
    Dim UltraGridColumn294 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
    Dim UltraGridColumn295 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
    Dim UltraGridColumn296 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto3")
    Dim UltraGridColumn297 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto4")
    Dim UltraGridColumn298 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto5")
    Dim UltraGridColumn299 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AplicarDtosDelArticuloEn_Proporciones")
    Dim UltraGridColumn300 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AplicarDtosDelArticuloEn_Combinados")
    Dim UltraGridColumn301 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AplicarDtosDelArticuloEn_Tyc")
    Dim UltraGridColumn302 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC_Ventas")
    Dim UltraGridColumn303 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC_Compras")
    Dim UltraGridColumn304 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Modificado_Etiquetas_PrecioDto_1")
    Dim UltraGridColumn305 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Modificado_Etiquetas_PrecioDto_2")
    Dim UltraGridColumn306 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Modificado_Etiquetas_PrecioDto_3")
    Dim UltraGridColumn307 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Modificado_Etiquetas_PrecioDto_4")
    Dim UltraGridColumn308 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Modificado_Etiquetas_PrecioDto_5")
    Dim UltraGridColumn309 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Producto_Outlet")
    Dim UltraGridColumn310 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyWords")
    Dim UltraGridColumn311 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescAmpliada_Etiquetas")
    Dim UltraGridColumn312 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Articulos_Escandallos_Articulos")
    Dim UltraGridColumn313 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Articulos_Stock_Articulos")
    Dim UltraGridColumn314 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Articulos_PreciosPactados_Articulos")
    Dim UltraGridColumn315 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Articulos_Alternativos_Articulos")
    Dim UltraGridColumn316 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Articulos_Coeficientes_Articulos")
    Dim UltraGridColumn317 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulos_Articulos_UltimosPrecios")
    Dim UltraGridColumn318 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Articulos_TarifasFactur_Articulos")
    Dim UltraGridColumn319 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Articulos_TyC_Articulos")
    Dim UltraGridColumn320 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Articulos_TyC_Definicion_Articulos")
    Dim UltraGridColumn321 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Articulos_Alergias_Articulos")
    Dim UltraGridColumn322 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Articulos_TyC_Stock_Articulos")
    Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Articulos_Escandallos_Articulos", 0)
    Dim UltraGridColumn323 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UltraGridColumn324 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
    Dim UltraGridColumn325 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
    Dim UltraGridColumn326 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
    Dim UltraGridColumn327 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
    Dim UltraGridColumn328 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
    Dim UltraGridColumn329 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
    Dim UltraGridColumn330 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_A_PMC")
    Dim UltraGridColumn331 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_A_UPC")
    Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Articulos_Stock_Articulos", 0)
    Dim UltraGridColumn332 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UltraGridColumn333 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
    Dim UltraGridColumn334 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Almacen")
    Dim UltraGridColumn335 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock_Minimo")
    Dim UltraGridColumn336 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock_Maximo")
    Dim UltraGridColumn337 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Iniciales")
    Dim UltraGridColumn338 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Compras")
    Dim UltraGridColumn339 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Ventas")
    Dim UltraGridColumn340 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock_Actual")
    Dim UltraGridColumn341 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regularizacion_In")
    Dim UltraGridColumn342 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regularizacion_Out")
    Dim UltraGridColumn343 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Traspaso_In")
    Dim UltraGridColumn344 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Traspaso_Out")
    Dim UltraGridColumn345 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Fabricacion_In")
    Dim UltraGridColumn346 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Fabricacion_Out")
    Dim UltraGridColumn347 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Inicial")
    Dim UltraGridColumn348 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Compras")
    Dim UltraGridColumn349 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
    Dim UltraGridColumn350 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
    Dim UltraGridColumn351 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UltimaFechaUPC")
    Dim UltraGridColumn352 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UDto")
    Dim UltraGridColumn353 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Traspasos")
    Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Articulos_PreciosPactados_Articulos", 0)
    Dim UltraGridColumn354 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UltraGridColumn355 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
    Dim UltraGridColumn356 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
    Dim UltraGridColumn357 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Proveedor")
    Dim UltraGridColumn358 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
    Dim UltraGridColumn359 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto")
    Dim UltraGridColumn360 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Regaladas")
    Dim UltraGridColumn361 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Intervalo_Uds_Regaladas")
    Dim UltraGridColumn362 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicial")
    Dim UltraGridColumn363 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final")
    Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Articulos_Alternativos_Articulos", 0)
    Dim UltraGridColumn364 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UltraGridColumn365 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
    Dim UltraGridColumn366 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Alternativo")
    Dim UltraGridColumn367 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Proveedor")
    Dim UltraGridColumn368 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
    Dim UltraGridColumn369 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
    Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Articulos_Coeficientes_Articulos", 0)
    Dim UltraGridColumn370 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UltraGridColumn371 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
    Dim UltraGridColumn372 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
    Dim UltraGridColumn373 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
    Dim UltraGridColumn374 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
    Dim UltraGridColumn375 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UDto")
    Dim UltraGridColumn376 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UltimaFecha")
    Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Articulos_Articulos_UltimosPrecios", 0)
    Dim UltraGridColumn377 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UltraGridColumn378 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
    Dim UltraGridColumn379 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
    Dim UltraGridColumn380 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Proveedor")
    Dim UltraGridColumn381 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
    Dim UltraGridColumn382 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto")
    Dim UltraGridColumn383 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Final")
    Dim UltraGridColumn384 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
    Dim UltraGridColumn385 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
    Dim UltraGridColumn386 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsRegalo")
    Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Articulos_TarifasFactur_Articulos", 0)
    Dim UltraGridColumn387 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UltraGridColumn388 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
    Dim UltraGridColumn389 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Tarifa")
    Dim UltraGridColumn390 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Sin_IVA")
    Dim UltraGridColumn391 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Con_IVA")
    Dim UltraGridColumn392 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
    Dim UltraGridColumn393 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
    Dim UltraGridColumn394 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision1")
    Dim UltraGridColumn395 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision2")
    Dim UltraGridColumn396 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision3")
    Dim UltraGridColumn397 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision4")
    Dim UltraGridColumn398 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision5")
    Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Articulos_TyC_Articulos", 0)
    Dim UltraGridColumn399 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
    Dim UltraGridColumn400 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
    Dim UltraGridColumn401 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
    Dim UltraGridColumn402 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
    Dim UltraGridColumn403 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1")
    Dim UltraGridColumn404 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2")
    Dim UltraGridColumn405 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3")
    Dim UltraGridColumn406 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4")
    Dim UltraGridColumn407 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5")
    Dim UltraGridColumn408 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PReb1")
    Dim UltraGridColumn409 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DtoReb1")
    Dim UltraGridColumn410 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PReb2")
    Dim UltraGridColumn411 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DtoReb2")
    Dim UltraGridColumn412 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PReb3")
    Dim UltraGridColumn413 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DtoReb3")
    Dim UltraGridColumn414 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoAlternativo")
    Dim UltraGridColumn415 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoAlternativoBDP")
    Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Articulos_TyC_Definicion_Articulos", 0)
    Dim UltraGridColumn416 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UltraGridColumn417 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumD")
    Dim UltraGridColumn418 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLinea")
    Dim UltraGridColumn419 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion_Visual")
    Dim UltraGridColumn420 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
    Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Articulos_Alergias_Articulos", 0)
    Dim UltraGridColumn421 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
    Dim UltraGridColumn422 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
    Dim UltraGridColumn423 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Alergia")
    Dim UltraGridBand12 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Articulos_TyC_Stock_Articulos", 0)
    Dim UltraGridColumn424 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
    Dim UltraGridColumn425 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
    Dim UltraGridColumn426 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
    Dim UltraGridColumn427 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
    Dim UltraGridColumn428 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
    Dim UltraGridColumn429 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UI")
    Dim UltraGridColumn430 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UC")
    Dim UltraGridColumn431 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UV")
    Dim UltraGridColumn432 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("URI")
    Dim UltraGridColumn433 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("URO")
    Dim UltraGridColumn434 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UTI")
    Dim UltraGridColumn435 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UTO")
    Dim UltraGridColumn436 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UFI")
    Dim UltraGridColumn437 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UFO")
    Dim UltraGridColumn438 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SA")
    Dim UltraGridColumn439 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste")
    Dim UltraGridColumn440 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock_Minimo")
    Dim UltraGridColumn441 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock_Maximo")
    Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.ArticleEnd2Editor = New CapaUtil.TellaNoEditorNumerico()
    Me.ArticleStart1Editor = New CapaUtil.TellaNoEditorNumerico()
    Me.FamilyEnd2Editor = New CapaUtil.TellaNoEditorNumerico()
    Me.FamilyStart1Editor = New CapaUtil.TellaNoEditorNumerico()
    Me.DepartmentSearch2Button = New CapaUtil.TellaNoBotonBuscador()
    Me.DepartmentEnd2Label = New CapaUtil.TellaNoLabelAsociado()
    Me.DepartmentEnd2Editor = New CapaUtil.TellaNoEditorNumerico()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.DepartmentSearch1Button = New CapaUtil.TellaNoBotonBuscador()
    Me.DepartmentStart1Label = New CapaUtil.TellaNoLabelAsociado()
    Me.DepartmentStart1Editor = New CapaUtil.TellaNoEditorNumerico()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.GroupBox4 = New System.Windows.Forms.GroupBox()
    Me.SellableOptionSet = New CapaUtil.TellaNoEditorOption()
    Me.SellableCheckBox = New System.Windows.Forms.CheckBox()
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    Me.PurchaseBlockOptionSet = New CapaUtil.TellaNoEditorOption()
    Me.PurchaseBlockCheckBox = New System.Windows.Forms.CheckBox()
    Me.LoadFileButton = New CapaUtil.TellaNoBotonClick()
    Me.FilePathTextBox = New System.Windows.Forms.TextBox()
    Me.InventoriableCheckBox = New System.Windows.Forms.CheckBox()
    Me.ArticleStart1Label = New CapaUtil.TellaNoLabelAsociado()
    Me.ArticleSearch1Button = New CapaUtil.TellaNoBotonBuscador()
    Me.ArticleEnd2Label = New CapaUtil.TellaNoLabelAsociado()
    Me.ArticleSearch2Button = New CapaUtil.TellaNoBotonBuscador()
    Me.ArticlesGrid = New CapaUtil.TellaNoGrid()
    Me.ArticlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.ArticlesDataSet = New CapaDatos.DsArticulos()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.LoadSelectionButton = New CapaUtil.TellaNoBotonClick()
    Me.BrowseFileButton = New CapaUtil.TellaNoBotonClick()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.SubfamilySearch2Button = New CapaUtil.TellaNoBotonBuscador()
    Me.SubfamilyEnd2Label = New CapaUtil.TellaNoLabelAsociado()
    Me.SubfamilyEnd2Editor = New CapaUtil.TellaNoEditorNumerico()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.SubfamilySearch1Button = New CapaUtil.TellaNoBotonBuscador()
    Me.SubfamilyStart1Label = New CapaUtil.TellaNoLabelAsociado()
    Me.SubfamilyStart1Editor = New CapaUtil.TellaNoEditorNumerico()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.FamilyStart1Label = New CapaUtil.TellaNoLabelAsociado()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.FamilySearch1Button = New CapaUtil.TellaNoBotonBuscador()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.FamilyEnd2Label = New CapaUtil.TellaNoLabelAsociado()
    Me.FamilySearch2Button = New CapaUtil.TellaNoBotonBuscador()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.ProcessingLabel = New Infragistics.Win.Misc.UltraLabel()
    Me.ProcessButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.ClearButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.FileDialog = New System.Windows.Forms.OpenFileDialog()
    Me.PanelPie.SuspendLayout()
    Me.PanelPpal.SuspendLayout()
    Me.GroupBox1.SuspendLayout()
    CType(Me.ArticleEnd2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ArticleStart1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FamilyEnd2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FamilyStart1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DepartmentEnd2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DepartmentStart1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox4.SuspendLayout()
    CType(Me.SellableOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox2.SuspendLayout()
    CType(Me.PurchaseBlockOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ArticlesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SubfamilyEnd2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SubfamilyStart1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'PanelPie
    '
    Me.PanelPie.Controls.Add(Me.ClearButton)
    Me.PanelPie.Controls.Add(Me.ProcessButton)
    Me.PanelPie.Controls.Add(Me.HelpButton)
    Me.PanelPie.Controls.Add(Me.ExitButton)
    Me.PanelPie.Location = New System.Drawing.Point(0, 603)
    Me.PanelPie.Size = New System.Drawing.Size(956, 69)
    '
    'PanelPpal
    '
    Me.PanelPpal.Controls.Add(Me.ProcessingLabel)
    Me.PanelPpal.Controls.Add(Me.GroupBox1)
    Me.PanelPpal.Size = New System.Drawing.Size(956, 672)
    Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox1, 0)
    Me.PanelPpal.Controls.SetChildIndex(Me.ProcessingLabel, 0)
    Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
    '
    'GroupBox1
    '
    Me.GroupBox1.BackColor = System.Drawing.Color.White
    Me.GroupBox1.Controls.Add(Me.ArticleEnd2Editor)
    Me.GroupBox1.Controls.Add(Me.ArticleStart1Editor)
    Me.GroupBox1.Controls.Add(Me.FamilyEnd2Editor)
    Me.GroupBox1.Controls.Add(Me.FamilyStart1Editor)
    Me.GroupBox1.Controls.Add(Me.DepartmentSearch2Button)
    Me.GroupBox1.Controls.Add(Me.DepartmentEnd2Label)
    Me.GroupBox1.Controls.Add(Me.DepartmentEnd2Editor)
    Me.GroupBox1.Controls.Add(Me.Label7)
    Me.GroupBox1.Controls.Add(Me.DepartmentSearch1Button)
    Me.GroupBox1.Controls.Add(Me.DepartmentStart1Label)
    Me.GroupBox1.Controls.Add(Me.DepartmentStart1Editor)
    Me.GroupBox1.Controls.Add(Me.Label10)
    Me.GroupBox1.Controls.Add(Me.GroupBox4)
    Me.GroupBox1.Controls.Add(Me.GroupBox2)
    Me.GroupBox1.Controls.Add(Me.LoadFileButton)
    Me.GroupBox1.Controls.Add(Me.FilePathTextBox)
    Me.GroupBox1.Controls.Add(Me.InventoriableCheckBox)
    Me.GroupBox1.Controls.Add(Me.ArticleStart1Label)
    Me.GroupBox1.Controls.Add(Me.ArticleSearch1Button)
    Me.GroupBox1.Controls.Add(Me.ArticleEnd2Label)
    Me.GroupBox1.Controls.Add(Me.ArticleSearch2Button)
    Me.GroupBox1.Controls.Add(Me.ArticlesGrid)
    Me.GroupBox1.Controls.Add(Me.Label8)
    Me.GroupBox1.Controls.Add(Me.LoadSelectionButton)
    Me.GroupBox1.Controls.Add(Me.BrowseFileButton)
    Me.GroupBox1.Controls.Add(Me.Label9)
    Me.GroupBox1.Controls.Add(Me.SubfamilySearch2Button)
    Me.GroupBox1.Controls.Add(Me.SubfamilyEnd2Label)
    Me.GroupBox1.Controls.Add(Me.SubfamilyEnd2Editor)
    Me.GroupBox1.Controls.Add(Me.Label5)
    Me.GroupBox1.Controls.Add(Me.SubfamilySearch1Button)
    Me.GroupBox1.Controls.Add(Me.SubfamilyStart1Label)
    Me.GroupBox1.Controls.Add(Me.SubfamilyStart1Editor)
    Me.GroupBox1.Controls.Add(Me.Label6)
    Me.GroupBox1.Controls.Add(Me.FamilyStart1Label)
    Me.GroupBox1.Controls.Add(Me.Label4)
    Me.GroupBox1.Controls.Add(Me.FamilySearch1Button)
    Me.GroupBox1.Controls.Add(Me.Label3)
    Me.GroupBox1.Controls.Add(Me.Label2)
    Me.GroupBox1.Controls.Add(Me.FamilyEnd2Label)
    Me.GroupBox1.Controls.Add(Me.FamilySearch2Button)
    Me.GroupBox1.Controls.Add(Me.Label1)
    Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox1.Location = New System.Drawing.Point(5, 8)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(946, 551)
    Me.GroupBox1.TabIndex = 466
    Me.GroupBox1.TabStop = False
    '
    'ArticleEnd2Editor
    '
    Me.ArticleEnd2Editor.Location = New System.Drawing.Point(508, 112)
    Me.ArticleEnd2Editor.Name = "UMArt2"
    Me.ArticleEnd2Editor.Size = New System.Drawing.Size(130, 22)
    Me.ArticleEnd2Editor.TabIndex = 513
    Me.ArticleEnd2Editor.Value = Nothing
    '
    'ArticleStart1Editor
    '
    Me.ArticleStart1Editor.Location = New System.Drawing.Point(508, 80)
    Me.ArticleStart1Editor.Name = "UMArt1"
    Me.ArticleStart1Editor.Size = New System.Drawing.Size(130, 22)
    Me.ArticleStart1Editor.TabIndex = 512
    Me.ArticleStart1Editor.Value = Nothing
    '
    'FamilyEnd2Editor
    '
    Me.FamilyEnd2Editor.Location = New System.Drawing.Point(122, 45)
    Me.FamilyEnd2Editor.Name = "UMFam2"
    Me.FamilyEnd2Editor.Size = New System.Drawing.Size(72, 22)
    Me.FamilyEnd2Editor.TabIndex = 511
    Me.FamilyEnd2Editor.Value = Nothing
    '
    'FamilyStart1Editor
    '
    Me.FamilyStart1Editor.Location = New System.Drawing.Point(122, 13)
    Me.FamilyStart1Editor.Name = "UMFam1"
    Me.FamilyStart1Editor.Size = New System.Drawing.Size(72, 22)
    Me.FamilyStart1Editor.TabIndex = 510
    Me.FamilyStart1Editor.Value = Nothing
    '
    'DepartmentSearch2Button
    '
    Me.DepartmentSearch2Button.CausesValidation = False
    Me.DepartmentSearch2Button.Cfg01_ControlEnlace = Nothing
    Me.DepartmentSearch2Button.Cfg02_TablaSQL = Nothing
    Me.DepartmentSearch2Button.Cfg03_ColumnasSQL = "*"
    Me.DepartmentSearch2Button.Cfg04_WhereSQL = ""
    Me.DepartmentSearch2Button.Cfg05_OrderBySQL = ""
    Me.DepartmentSearch2Button.Cfg06_Enlazado_A_Clave = False
    Me.DepartmentSearch2Button.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DepartmentSearch2Button.Location = New System.Drawing.Point(200, 111)
    Me.DepartmentSearch2Button.Name = "DepBuscar2"
    Me.DepartmentSearch2Button.Size = New System.Drawing.Size(25, 22)
    Me.DepartmentSearch2Button.TabIndex = 509
    Me.DepartmentSearch2Button.TabStop = False
    Me.DepartmentSearch2Button.Text = "..."
    Me.DepartmentSearch2Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.DepartmentSearch2Button.UseVisualStyleBackColor = True
    '
    'DepartmentEnd2Label
    '
    Me.DepartmentEnd2Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.DepartmentEnd2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.DepartmentEnd2Label.Cfg01_ControlEnlace = Nothing
    Me.DepartmentEnd2Label.cfg02_TablaLectura = Nothing
    Me.DepartmentEnd2Label.cfg03_ColumnaLectura = Nothing
    Me.DepartmentEnd2Label.cfg04_ColumnaMostrar = Nothing
    Me.DepartmentEnd2Label.Location = New System.Drawing.Point(231, 111)
    Me.DepartmentEnd2Label.Name = "CADep2"
    Me.DepartmentEnd2Label.Size = New System.Drawing.Size(210, 21)
    Me.DepartmentEnd2Label.TabIndex = 508
    Me.DepartmentEnd2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.DepartmentEnd2Label.UseMnemonic = False
    '
    'DepartmentEnd2Editor
    '
    Me.DepartmentEnd2Editor.Location = New System.Drawing.Point(122, 111)
    Me.DepartmentEnd2Editor.Name = "UMDep2"
    Me.DepartmentEnd2Editor.Size = New System.Drawing.Size(72, 22)
    Me.DepartmentEnd2Editor.TabIndex = 507
    Me.DepartmentEnd2Editor.Value = Nothing
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.Location = New System.Drawing.Point(16, 114)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(65, 15)
    Me.Label7.TabIndex = 506
    Me.Label7.Text = "Depto. Fin."
    '
    'DepartmentSearch1Button
    '
    Me.DepartmentSearch1Button.CausesValidation = False
    Me.DepartmentSearch1Button.Cfg01_ControlEnlace = Nothing
    Me.DepartmentSearch1Button.Cfg02_TablaSQL = Nothing
    Me.DepartmentSearch1Button.Cfg03_ColumnasSQL = "*"
    Me.DepartmentSearch1Button.Cfg04_WhereSQL = ""
    Me.DepartmentSearch1Button.Cfg05_OrderBySQL = ""
    Me.DepartmentSearch1Button.Cfg06_Enlazado_A_Clave = False
    Me.DepartmentSearch1Button.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DepartmentSearch1Button.Location = New System.Drawing.Point(200, 81)
    Me.DepartmentSearch1Button.Name = "DepBuscar1"
    Me.DepartmentSearch1Button.Size = New System.Drawing.Size(25, 20)
    Me.DepartmentSearch1Button.TabIndex = 505
    Me.DepartmentSearch1Button.TabStop = False
    Me.DepartmentSearch1Button.Text = "..."
    Me.DepartmentSearch1Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.DepartmentSearch1Button.UseVisualStyleBackColor = True
    '
    'DepartmentStart1Label
    '
    Me.DepartmentStart1Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.DepartmentStart1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.DepartmentStart1Label.Cfg01_ControlEnlace = Nothing
    Me.DepartmentStart1Label.cfg02_TablaLectura = Nothing
    Me.DepartmentStart1Label.cfg03_ColumnaLectura = Nothing
    Me.DepartmentStart1Label.cfg04_ColumnaMostrar = Nothing
    Me.DepartmentStart1Label.Location = New System.Drawing.Point(231, 81)
    Me.DepartmentStart1Label.Name = "CADep1"
    Me.DepartmentStart1Label.Size = New System.Drawing.Size(210, 21)
    Me.DepartmentStart1Label.TabIndex = 504
    Me.DepartmentStart1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.DepartmentStart1Label.UseMnemonic = False
    '
    'DepartmentStart1Editor
    '
    Me.DepartmentStart1Editor.Location = New System.Drawing.Point(122, 80)
    Me.DepartmentStart1Editor.Name = "UMDep1"
    Me.DepartmentStart1Editor.Size = New System.Drawing.Size(72, 22)
    Me.DepartmentStart1Editor.TabIndex = 503
    Me.DepartmentStart1Editor.Value = Nothing
    '
    'Label10
    '
    Me.Label10.AutoSize = True
    Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.Location = New System.Drawing.Point(16, 84)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(62, 15)
    Me.Label10.TabIndex = 502
    Me.Label10.Text = "Depto. Ini."
    '
    'GroupBox4
    '
    Me.GroupBox4.Controls.Add(Me.SellableOptionSet)
    Me.GroupBox4.Controls.Add(Me.SellableCheckBox)
    Me.GroupBox4.Location = New System.Drawing.Point(704, 456)
    Me.GroupBox4.Name = "GroupBox4"
    Me.GroupBox4.Size = New System.Drawing.Size(223, 89)
    Me.GroupBox4.TabIndex = 501
    Me.GroupBox4.TabStop = False
    '
    'SellableOptionSet
    '
    Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
    Appearance1.FontData.BoldAsString = "True"
    Appearance1.FontData.Name = "Arial"
    Appearance1.FontData.SizeInPoints = 9.0!
    Me.SellableOptionSet.Appearance = Appearance1
    Me.SellableOptionSet.BackColor = System.Drawing.Color.Transparent
    Me.SellableOptionSet.BloquearEdicion = False
    Me.SellableOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
    Me.SellableOptionSet.ItemAppearance = Appearance2
    ValueListItem1.DataValue = 1
    ValueListItem1.DisplayText = "Hacer Vendible Artículo"
    ValueListItem2.DataValue = 2
    ValueListItem2.DisplayText = "Hacer No Vendible Artículo"
    Me.SellableOptionSet.Items.Add(ValueListItem1)
    Me.SellableOptionSet.Items.Add(ValueListItem2)
    Me.SellableOptionSet.ItemSpacingVertical = 10
    Me.SellableOptionSet.Location = New System.Drawing.Point(6, 36)
    Me.SellableOptionSet.Name = "opt3"
    Me.SellableOptionSet.Size = New System.Drawing.Size(183, 52)
    Me.SellableOptionSet.TabIndex = 498
    '
    'SellableCheckBox
    '
    Me.SellableCheckBox.AutoSize = True
    Me.SellableCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SellableCheckBox.Location = New System.Drawing.Point(6, 11)
    Me.SellableCheckBox.Name = "chk3"
    Me.SellableCheckBox.Size = New System.Drawing.Size(121, 19)
    Me.SellableCheckBox.TabIndex = 497
    Me.SellableCheckBox.Text = "Artículo Vendible"
    Me.SellableCheckBox.UseVisualStyleBackColor = True
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.PurchaseBlockOptionSet)
    Me.GroupBox2.Controls.Add(Me.PurchaseBlockCheckBox)
    Me.GroupBox2.Location = New System.Drawing.Point(18, 458)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(206, 87)
    Me.GroupBox2.TabIndex = 499
    Me.GroupBox2.TabStop = False
    '
    'PurchaseBlockOptionSet
    '
    Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
    Appearance3.FontData.BoldAsString = "True"
    Appearance3.FontData.Name = "Arial"
    Appearance3.FontData.SizeInPoints = 9.0!
    Me.PurchaseBlockOptionSet.Appearance = Appearance3
    Me.PurchaseBlockOptionSet.BackColor = System.Drawing.Color.Transparent
    Me.PurchaseBlockOptionSet.BloquearEdicion = False
    Me.PurchaseBlockOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
    Me.PurchaseBlockOptionSet.ItemAppearance = Appearance4
    ValueListItem3.DataValue = 1
    ValueListItem3.DisplayText = "Bloquear Artículo"
    ValueListItem4.DataValue = 2
    ValueListItem4.DisplayText = "Desbloquear Artículo"
    Me.PurchaseBlockOptionSet.Items.Add(ValueListItem3)
    Me.PurchaseBlockOptionSet.Items.Add(ValueListItem4)
    Me.PurchaseBlockOptionSet.ItemSpacingVertical = 10
    Me.PurchaseBlockOptionSet.Location = New System.Drawing.Point(6, 36)
    Me.PurchaseBlockOptionSet.Name = "opt1"
    Me.PurchaseBlockOptionSet.Size = New System.Drawing.Size(160, 52)
    Me.PurchaseBlockOptionSet.TabIndex = 498
    '
    'PurchaseBlockCheckBox
    '
    Me.PurchaseBlockCheckBox.AutoSize = True
    Me.PurchaseBlockCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PurchaseBlockCheckBox.Location = New System.Drawing.Point(6, 11)
    Me.PurchaseBlockCheckBox.Name = "chk1"
    Me.PurchaseBlockCheckBox.Size = New System.Drawing.Size(144, 19)
    Me.PurchaseBlockCheckBox.TabIndex = 497
    Me.PurchaseBlockCheckBox.Text = "Bloqueo de Compras"
    Me.PurchaseBlockCheckBox.UseVisualStyleBackColor = True
    '
    'LoadFileButton
    '
    Me.LoadFileButton.BackColor = System.Drawing.Color.Transparent
    Me.LoadFileButton.CausesValidation = False
    Me.LoadFileButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LoadFileButton.Location = New System.Drawing.Point(685, 176)
    Me.LoadFileButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.LoadFileButton.Name = "btnCargarFichero"
    Me.LoadFileButton.Size = New System.Drawing.Size(242, 29)
    Me.LoadFileButton.TabIndex = 498
    Me.LoadFileButton.TabStop = False
    Me.LoadFileButton.Tag = "2"
    Me.LoadFileButton.Text = ">>> CARGAR FICHERO >>>"
    Me.LoadFileButton.UseVisualStyleBackColor = True
    '
    'FilePathTextBox
    '
    Me.FilePathTextBox.Location = New System.Drawing.Point(152, 180)
    Me.FilePathTextBox.Name = "txtFichero"
    Me.FilePathTextBox.Size = New System.Drawing.Size(486, 21)
    Me.FilePathTextBox.TabIndex = 497
    '
    'InventoriableCheckBox
    '
    Me.InventoriableCheckBox.AutoSize = True
    Me.InventoriableCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.InventoriableCheckBox.Location = New System.Drawing.Point(18, 146)
    Me.InventoriableCheckBox.Name = "chkInvent"
    Me.InventoriableCheckBox.Size = New System.Drawing.Size(188, 19)
    Me.InventoriableCheckBox.TabIndex = 496
    Me.InventoriableCheckBox.Text = "Sólo Artículos Inventariables"
    Me.InventoriableCheckBox.UseVisualStyleBackColor = True
    '
    'ArticleStart1Label
    '
    Me.ArticleStart1Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.ArticleStart1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ArticleStart1Label.Cfg01_ControlEnlace = Nothing
    Me.ArticleStart1Label.cfg02_TablaLectura = Nothing
    Me.ArticleStart1Label.cfg03_ColumnaLectura = Nothing
    Me.ArticleStart1Label.cfg04_ColumnaMostrar = Nothing
    Me.ArticleStart1Label.Location = New System.Drawing.Point(675, 81)
    Me.ArticleStart1Label.Name = "CAArt1"
    Me.ArticleStart1Label.Size = New System.Drawing.Size(258, 21)
    Me.ArticleStart1Label.TabIndex = 490
    Me.ArticleStart1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.ArticleStart1Label.UseMnemonic = False
    '
    'ArticleSearch1Button
    '
    Me.ArticleSearch1Button.CausesValidation = False
    Me.ArticleSearch1Button.Cfg01_ControlEnlace = Nothing
    Me.ArticleSearch1Button.Cfg02_TablaSQL = Nothing
    Me.ArticleSearch1Button.Cfg03_ColumnasSQL = "*"
    Me.ArticleSearch1Button.Cfg04_WhereSQL = ""
    Me.ArticleSearch1Button.Cfg05_OrderBySQL = ""
    Me.ArticleSearch1Button.Cfg06_Enlazado_A_Clave = False
    Me.ArticleSearch1Button.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ArticleSearch1Button.Location = New System.Drawing.Point(644, 81)
    Me.ArticleSearch1Button.Name = "ArtBuscar1"
    Me.ArticleSearch1Button.Size = New System.Drawing.Size(25, 22)
    Me.ArticleSearch1Button.TabIndex = 491
    Me.ArticleSearch1Button.TabStop = False
    Me.ArticleSearch1Button.Text = "..."
    Me.ArticleSearch1Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.ArticleSearch1Button.UseVisualStyleBackColor = True
    '
    'ArticleEnd2Label
    '
    Me.ArticleEnd2Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.ArticleEnd2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ArticleEnd2Label.Cfg01_ControlEnlace = Nothing
    Me.ArticleEnd2Label.cfg02_TablaLectura = Nothing
    Me.ArticleEnd2Label.cfg03_ColumnaLectura = Nothing
    Me.ArticleEnd2Label.cfg04_ColumnaMostrar = Nothing
    Me.ArticleEnd2Label.Location = New System.Drawing.Point(675, 112)
    Me.ArticleEnd2Label.Name = "CAArt2"
    Me.ArticleEnd2Label.Size = New System.Drawing.Size(258, 21)
    Me.ArticleEnd2Label.TabIndex = 492
    Me.ArticleEnd2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.ArticleEnd2Label.UseMnemonic = False
    '
    'ArticleSearch2Button
    '
    Me.ArticleSearch2Button.CausesValidation = False
    Me.ArticleSearch2Button.Cfg01_ControlEnlace = Nothing
    Me.ArticleSearch2Button.Cfg02_TablaSQL = Nothing
    Me.ArticleSearch2Button.Cfg03_ColumnasSQL = "*"
    Me.ArticleSearch2Button.Cfg04_WhereSQL = ""
    Me.ArticleSearch2Button.Cfg05_OrderBySQL = ""
    Me.ArticleSearch2Button.Cfg06_Enlazado_A_Clave = False
    Me.ArticleSearch2Button.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ArticleSearch2Button.Location = New System.Drawing.Point(644, 112)
    Me.ArticleSearch2Button.Name = "ArtBuscar2"
    Me.ArticleSearch2Button.Size = New System.Drawing.Size(25, 22)
    Me.ArticleSearch2Button.TabIndex = 493
    Me.ArticleSearch2Button.TabStop = False
    Me.ArticleSearch2Button.Text = "..."
    Me.ArticleSearch2Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.ArticleSearch2Button.UseVisualStyleBackColor = True
    '
    'ArticlesGrid
    '
    Me.ArticlesGrid.ArribaAbajo = False
    Me.ArticlesGrid.AsignarLayoutEdicion = False
    Me.ArticlesGrid.AsignarLayoutLectura = False
    Me.ArticlesGrid.BloquearEdicion = False
    Me.ArticlesGrid.DataSource = Me.ArticlesBindingSource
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
    UltraGridColumn56.Header.VisiblePosition = 55
    UltraGridColumn57.Header.VisiblePosition = 56
    UltraGridColumn58.Header.VisiblePosition = 57
    UltraGridColumn59.Header.VisiblePosition = 58
    UltraGridColumn60.Header.VisiblePosition = 59
    UltraGridColumn61.Header.VisiblePosition = 60
    UltraGridColumn62.Header.VisiblePosition = 61
    UltraGridColumn63.Header.VisiblePosition = 62
    UltraGridColumn64.Header.VisiblePosition = 63
    UltraGridColumn65.Header.VisiblePosition = 64
    UltraGridColumn66.Header.VisiblePosition = 65
    UltraGridColumn67.Header.VisiblePosition = 66
    UltraGridColumn68.Header.VisiblePosition = 67
    UltraGridColumn69.Header.VisiblePosition = 68
    UltraGridColumn70.Header.VisiblePosition = 69
    UltraGridColumn71.Header.VisiblePosition = 70
    UltraGridColumn72.Header.VisiblePosition = 71
    UltraGridColumn73.Header.VisiblePosition = 72
    UltraGridColumn74.Header.VisiblePosition = 73
    UltraGridColumn75.Header.VisiblePosition = 74
    UltraGridColumn76.Header.VisiblePosition = 75
    UltraGridColumn77.Header.VisiblePosition = 76
    UltraGridColumn78.Header.VisiblePosition = 77
    UltraGridColumn79.Header.VisiblePosition = 78
    UltraGridColumn80.Header.VisiblePosition = 79
    UltraGridColumn81.Header.VisiblePosition = 80
    UltraGridColumn82.Header.VisiblePosition = 81
    UltraGridColumn83.Header.VisiblePosition = 82
    UltraGridColumn84.Header.VisiblePosition = 83
    UltraGridColumn85.Header.VisiblePosition = 84
    UltraGridColumn86.Header.VisiblePosition = 85
    UltraGridColumn87.Header.VisiblePosition = 86
    UltraGridColumn88.Header.VisiblePosition = 87
    UltraGridColumn89.Header.VisiblePosition = 88
    UltraGridColumn90.Header.VisiblePosition = 89
    UltraGridColumn91.Header.VisiblePosition = 90
    UltraGridColumn92.Header.VisiblePosition = 91
    UltraGridColumn93.Header.VisiblePosition = 92
    UltraGridColumn94.Header.VisiblePosition = 93
    UltraGridColumn95.Header.VisiblePosition = 94
    UltraGridColumn96.Header.VisiblePosition = 95
    UltraGridColumn97.Header.VisiblePosition = 96
    UltraGridColumn98.Header.VisiblePosition = 97
    UltraGridColumn99.Header.VisiblePosition = 98
    UltraGridColumn100.Header.VisiblePosition = 99
    UltraGridColumn101.Header.VisiblePosition = 100
    UltraGridColumn102.Header.VisiblePosition = 101
    UltraGridColumn103.Header.VisiblePosition = 102
    UltraGridColumn104.Header.VisiblePosition = 103
    UltraGridColumn105.Header.VisiblePosition = 104
    UltraGridColumn106.Header.VisiblePosition = 105
    UltraGridColumn107.Header.VisiblePosition = 106
    UltraGridColumn108.Header.VisiblePosition = 107
    UltraGridColumn109.Header.VisiblePosition = 108
    UltraGridColumn110.Header.VisiblePosition = 109
    UltraGridColumn111.Header.VisiblePosition = 110
    UltraGridColumn112.Header.VisiblePosition = 111
    UltraGridColumn113.Header.VisiblePosition = 112
    UltraGridColumn114.Header.VisiblePosition = 113
    UltraGridColumn115.Header.VisiblePosition = 114
    UltraGridColumn116.Header.VisiblePosition = 115
    UltraGridColumn117.Header.VisiblePosition = 116
    UltraGridColumn118.Header.VisiblePosition = 117
    UltraGridColumn119.Header.VisiblePosition = 118
    UltraGridColumn120.Header.VisiblePosition = 119
    UltraGridColumn121.Header.VisiblePosition = 120
    UltraGridColumn122.Header.VisiblePosition = 121
    UltraGridColumn123.Header.VisiblePosition = 122
    UltraGridColumn124.Header.VisiblePosition = 123
    UltraGridColumn125.Header.VisiblePosition = 124
    UltraGridColumn126.Header.VisiblePosition = 125
    UltraGridColumn127.Header.VisiblePosition = 126
    UltraGridColumn128.Header.VisiblePosition = 127
    UltraGridColumn129.Header.VisiblePosition = 128
    UltraGridColumn130.Header.VisiblePosition = 129
    UltraGridColumn131.Header.VisiblePosition = 130
    UltraGridColumn132.Header.VisiblePosition = 131
    UltraGridColumn133.Header.VisiblePosition = 132
    UltraGridColumn134.Header.VisiblePosition = 133
    UltraGridColumn135.Header.VisiblePosition = 134
    UltraGridColumn136.Header.VisiblePosition = 135
    UltraGridColumn137.Header.VisiblePosition = 136
    UltraGridColumn138.Header.VisiblePosition = 137
    UltraGridColumn139.Header.VisiblePosition = 138
    UltraGridColumn140.Header.VisiblePosition = 139
    UltraGridColumn141.Header.VisiblePosition = 140
    UltraGridColumn142.Header.VisiblePosition = 141
    UltraGridColumn143.Header.VisiblePosition = 142
    UltraGridColumn144.Header.VisiblePosition = 143
    UltraGridColumn145.Header.VisiblePosition = 144
    UltraGridColumn146.Header.VisiblePosition = 145
    UltraGridColumn147.Header.VisiblePosition = 146
    UltraGridColumn148.Header.VisiblePosition = 147
    UltraGridColumn149.Header.VisiblePosition = 148
    UltraGridColumn150.Header.VisiblePosition = 149
    UltraGridColumn151.Header.VisiblePosition = 150
    UltraGridColumn152.Header.VisiblePosition = 151
    UltraGridColumn153.Header.VisiblePosition = 152
    UltraGridColumn154.Header.VisiblePosition = 153
    UltraGridColumn155.Header.VisiblePosition = 154
    UltraGridColumn156.Header.VisiblePosition = 155
    UltraGridColumn157.Header.VisiblePosition = 156
    UltraGridColumn158.Header.VisiblePosition = 157
    UltraGridColumn159.Header.VisiblePosition = 158
    UltraGridColumn160.Header.VisiblePosition = 159
    UltraGridColumn161.Header.VisiblePosition = 160
    UltraGridColumn162.Header.VisiblePosition = 161
    UltraGridColumn163.Header.VisiblePosition = 162
    UltraGridColumn164.Header.VisiblePosition = 163
    UltraGridColumn165.Header.VisiblePosition = 164
    UltraGridColumn166.Header.VisiblePosition = 165
    UltraGridColumn167.Header.VisiblePosition = 166
    UltraGridColumn168.Header.VisiblePosition = 167
    UltraGridColumn169.Header.VisiblePosition = 168
    UltraGridColumn170.Header.VisiblePosition = 169
    UltraGridColumn171.Header.VisiblePosition = 170
    UltraGridColumn172.Header.VisiblePosition = 171
    UltraGridColumn173.Header.VisiblePosition = 172
    UltraGridColumn174.Header.VisiblePosition = 173
    UltraGridColumn175.Header.VisiblePosition = 174
    UltraGridColumn176.Header.VisiblePosition = 175
    UltraGridColumn177.Header.VisiblePosition = 176
    UltraGridColumn178.Header.VisiblePosition = 177
    UltraGridColumn179.Header.VisiblePosition = 178
    UltraGridColumn180.Header.VisiblePosition = 179
    UltraGridColumn181.Header.VisiblePosition = 180
    UltraGridColumn182.Header.VisiblePosition = 181
    UltraGridColumn183.Header.VisiblePosition = 182
    UltraGridColumn184.Header.VisiblePosition = 183
    UltraGridColumn185.Header.VisiblePosition = 184
    UltraGridColumn186.Header.VisiblePosition = 185
    UltraGridColumn187.Header.VisiblePosition = 186
    UltraGridColumn188.Header.VisiblePosition = 187
    UltraGridColumn189.Header.VisiblePosition = 188
    UltraGridColumn190.Header.VisiblePosition = 189
    UltraGridColumn191.Header.VisiblePosition = 190
    UltraGridColumn192.Header.VisiblePosition = 191
    UltraGridColumn193.Header.VisiblePosition = 192
    UltraGridColumn194.Header.VisiblePosition = 193
    UltraGridColumn195.Header.VisiblePosition = 194
    UltraGridColumn196.Header.VisiblePosition = 195
    UltraGridColumn197.Header.VisiblePosition = 196
    UltraGridColumn198.Header.VisiblePosition = 197
    UltraGridColumn199.Header.VisiblePosition = 198
    UltraGridColumn200.Header.VisiblePosition = 199
    UltraGridColumn201.Header.VisiblePosition = 200
    UltraGridColumn202.Header.VisiblePosition = 201
    UltraGridColumn203.Header.VisiblePosition = 202
    UltraGridColumn204.Header.VisiblePosition = 203
    UltraGridColumn205.Header.VisiblePosition = 204
    UltraGridColumn206.Header.VisiblePosition = 205
    UltraGridColumn207.Header.VisiblePosition = 206
    UltraGridColumn208.Header.VisiblePosition = 207
    UltraGridColumn209.Header.VisiblePosition = 208
    UltraGridColumn210.Header.VisiblePosition = 209
    UltraGridColumn211.Header.VisiblePosition = 210
    UltraGridColumn212.Header.VisiblePosition = 211
    UltraGridColumn213.Header.VisiblePosition = 212
    UltraGridColumn214.Header.VisiblePosition = 213
    UltraGridColumn215.Header.VisiblePosition = 214
    UltraGridColumn216.Header.VisiblePosition = 215
    UltraGridColumn217.Header.VisiblePosition = 216
    UltraGridColumn218.Header.VisiblePosition = 217
    UltraGridColumn219.Header.VisiblePosition = 218
    UltraGridColumn220.Header.VisiblePosition = 219
    UltraGridColumn221.Header.VisiblePosition = 220
    UltraGridColumn222.Header.VisiblePosition = 221
    UltraGridColumn223.Header.VisiblePosition = 222
    UltraGridColumn224.Header.VisiblePosition = 223
    UltraGridColumn225.Header.VisiblePosition = 224
    UltraGridColumn226.Header.VisiblePosition = 225
    UltraGridColumn227.Header.VisiblePosition = 226
    UltraGridColumn228.Header.VisiblePosition = 227
    UltraGridColumn229.Header.VisiblePosition = 228
    UltraGridColumn230.Header.VisiblePosition = 229
    UltraGridColumn231.Header.VisiblePosition = 230
    UltraGridColumn232.Header.VisiblePosition = 231
    UltraGridColumn233.Header.VisiblePosition = 232
    UltraGridColumn234.Header.VisiblePosition = 233
    UltraGridColumn235.Header.VisiblePosition = 234
    UltraGridColumn236.Header.VisiblePosition = 235
    UltraGridColumn237.Header.VisiblePosition = 236
    UltraGridColumn238.Header.VisiblePosition = 237
    UltraGridColumn239.Header.VisiblePosition = 238
    UltraGridColumn240.Header.VisiblePosition = 239
    UltraGridColumn241.Header.VisiblePosition = 240
    UltraGridColumn242.Header.VisiblePosition = 241
    UltraGridColumn243.Header.VisiblePosition = 242
    UltraGridColumn244.Header.VisiblePosition = 243
    UltraGridColumn245.Header.VisiblePosition = 244
    UltraGridColumn246.Header.VisiblePosition = 245
    UltraGridColumn247.Header.VisiblePosition = 246
    UltraGridColumn248.Header.VisiblePosition = 247
    UltraGridColumn249.Header.VisiblePosition = 248
    UltraGridColumn250.Header.VisiblePosition = 249
    UltraGridColumn251.Header.VisiblePosition = 250
    UltraGridColumn252.Header.VisiblePosition = 251
    UltraGridColumn253.Header.VisiblePosition = 252
    UltraGridColumn254.Header.VisiblePosition = 253
    UltraGridColumn255.Header.VisiblePosition = 254
    UltraGridColumn256.Header.VisiblePosition = 255
    UltraGridColumn257.Header.VisiblePosition = 256
    UltraGridColumn258.Header.VisiblePosition = 257
    UltraGridColumn259.Header.VisiblePosition = 258
    UltraGridColumn260.Header.VisiblePosition = 259
    UltraGridColumn261.Header.VisiblePosition = 260
    UltraGridColumn262.Header.VisiblePosition = 261
    UltraGridColumn263.Header.VisiblePosition = 262
    UltraGridColumn264.Header.VisiblePosition = 263
    UltraGridColumn265.Header.VisiblePosition = 264
    UltraGridColumn266.Header.VisiblePosition = 265
    UltraGridColumn267.Header.VisiblePosition = 266
    UltraGridColumn268.Header.VisiblePosition = 267
    UltraGridColumn269.Header.VisiblePosition = 268
    UltraGridColumn270.Header.VisiblePosition = 269
    UltraGridColumn271.Header.VisiblePosition = 270
    UltraGridColumn272.Header.VisiblePosition = 271
    UltraGridColumn273.Header.VisiblePosition = 272
    UltraGridColumn274.Header.VisiblePosition = 273
    UltraGridColumn275.Header.VisiblePosition = 274
    UltraGridColumn276.Header.VisiblePosition = 275
    UltraGridColumn277.Header.VisiblePosition = 276
    UltraGridColumn278.Header.VisiblePosition = 277
    UltraGridColumn279.Header.VisiblePosition = 278
    UltraGridColumn280.Header.VisiblePosition = 279
    UltraGridColumn281.Header.VisiblePosition = 280
    UltraGridColumn282.Header.VisiblePosition = 281
    UltraGridColumn283.Header.VisiblePosition = 282
    UltraGridColumn284.Header.VisiblePosition = 283
    UltraGridColumn285.Header.VisiblePosition = 284
    UltraGridColumn286.Header.VisiblePosition = 285
    UltraGridColumn287.Header.VisiblePosition = 286
    UltraGridColumn288.Header.VisiblePosition = 287
    UltraGridColumn289.Header.VisiblePosition = 288
    UltraGridColumn290.Header.VisiblePosition = 289
    UltraGridColumn291.Header.VisiblePosition = 290
    UltraGridColumn292.Header.VisiblePosition = 291
    UltraGridColumn293.Header.VisiblePosition = 292
    UltraGridColumn294.Header.VisiblePosition = 293
    UltraGridColumn295.Header.VisiblePosition = 294
    UltraGridColumn296.Header.VisiblePosition = 295
    UltraGridColumn297.Header.VisiblePosition = 296
    UltraGridColumn298.Header.VisiblePosition = 297
    UltraGridColumn299.Header.VisiblePosition = 298
    UltraGridColumn300.Header.VisiblePosition = 299
    UltraGridColumn301.Header.VisiblePosition = 300
    UltraGridColumn302.Header.VisiblePosition = 301
    UltraGridColumn303.Header.VisiblePosition = 302
    UltraGridColumn304.Header.VisiblePosition = 303
    UltraGridColumn305.Header.VisiblePosition = 304
    UltraGridColumn306.Header.VisiblePosition = 305
    UltraGridColumn307.Header.VisiblePosition = 306
    UltraGridColumn308.Header.VisiblePosition = 307
    UltraGridColumn309.Header.VisiblePosition = 308
    UltraGridColumn310.Header.VisiblePosition = 309
    UltraGridColumn311.Header.VisiblePosition = 310
    UltraGridColumn312.Header.VisiblePosition = 311
    UltraGridColumn313.Header.VisiblePosition = 312
    UltraGridColumn314.Header.VisiblePosition = 313
    UltraGridColumn315.Header.VisiblePosition = 314
    UltraGridColumn316.Header.VisiblePosition = 315
    UltraGridColumn317.Header.VisiblePosition = 316
    UltraGridColumn318.Header.VisiblePosition = 317
    UltraGridColumn319.Header.VisiblePosition = 318
    UltraGridColumn320.Header.VisiblePosition = 319
    UltraGridColumn321.Header.VisiblePosition = 320
    UltraGridColumn322.Header.VisiblePosition = 321
    UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203, UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210, UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225, UltraGridColumn226, UltraGridColumn227, UltraGridColumn228, UltraGridColumn229, UltraGridColumn230, UltraGridColumn231, UltraGridColumn232, UltraGridColumn233, UltraGridColumn234, UltraGridColumn235, UltraGridColumn236, UltraGridColumn237, UltraGridColumn238, UltraGridColumn239, UltraGridColumn240, UltraGridColumn241, UltraGridColumn242, UltraGridColumn243, UltraGridColumn244, UltraGridColumn245, UltraGridColumn246, UltraGridColumn247, UltraGridColumn248, UltraGridColumn249, UltraGridColumn250, UltraGridColumn251, UltraGridColumn252, UltraGridColumn253, UltraGridColumn254, UltraGridColumn255, UltraGridColumn256, UltraGridColumn257, UltraGridColumn258, UltraGridColumn259, UltraGridColumn260, UltraGridColumn261, UltraGridColumn262, UltraGridColumn263, UltraGridColumn264, UltraGridColumn265, UltraGridColumn266, UltraGridColumn267, UltraGridColumn268, UltraGridColumn269, UltraGridColumn270, UltraGridColumn271, UltraGridColumn272, UltraGridColumn273, UltraGridColumn274, UltraGridColumn275, UltraGridColumn276, UltraGridColumn277, UltraGridColumn278, UltraGridColumn279, UltraGridColumn280, UltraGridColumn281, UltraGridColumn282, UltraGridColumn283, UltraGridColumn284, UltraGridColumn285, UltraGridColumn286, UltraGridColumn287, UltraGridColumn288, UltraGridColumn289, UltraGridColumn290, UltraGridColumn291, UltraGridColumn292, UltraGridColumn293, UltraGridColumn294, UltraGridColumn295, UltraGridColumn296, UltraGridColumn297, UltraGridColumn298, UltraGridColumn299, UltraGridColumn300, UltraGridColumn301, UltraGridColumn302, UltraGridColumn303, UltraGridColumn304, UltraGridColumn305, UltraGridColumn306, UltraGridColumn307, UltraGridColumn308, UltraGridColumn309, UltraGridColumn310, UltraGridColumn311, UltraGridColumn312, UltraGridColumn313, UltraGridColumn314, UltraGridColumn315, UltraGridColumn316, UltraGridColumn317, UltraGridColumn318, UltraGridColumn319, UltraGridColumn320, UltraGridColumn321, UltraGridColumn322})
    UltraGridColumn323.Header.VisiblePosition = 0
    UltraGridColumn324.Header.VisiblePosition = 1
    UltraGridColumn325.Header.VisiblePosition = 2
    UltraGridColumn326.Header.VisiblePosition = 3
    UltraGridColumn327.Header.VisiblePosition = 4
    UltraGridColumn328.Header.VisiblePosition = 5
    UltraGridColumn329.Header.VisiblePosition = 6
    UltraGridColumn330.Header.VisiblePosition = 7
    UltraGridColumn331.Header.VisiblePosition = 8
    UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn323, UltraGridColumn324, UltraGridColumn325, UltraGridColumn326, UltraGridColumn327, UltraGridColumn328, UltraGridColumn329, UltraGridColumn330, UltraGridColumn331})
    UltraGridColumn332.Header.VisiblePosition = 0
    UltraGridColumn333.Header.VisiblePosition = 1
    UltraGridColumn334.Header.VisiblePosition = 2
    UltraGridColumn335.Header.VisiblePosition = 3
    UltraGridColumn336.Header.VisiblePosition = 4
    UltraGridColumn337.Header.VisiblePosition = 5
    UltraGridColumn338.Header.VisiblePosition = 6
    UltraGridColumn339.Header.VisiblePosition = 7
    UltraGridColumn340.Header.VisiblePosition = 8
    UltraGridColumn341.Header.VisiblePosition = 9
    UltraGridColumn342.Header.VisiblePosition = 10
    UltraGridColumn343.Header.VisiblePosition = 11
    UltraGridColumn344.Header.VisiblePosition = 12
    UltraGridColumn345.Header.VisiblePosition = 13
    UltraGridColumn346.Header.VisiblePosition = 14
    UltraGridColumn347.Header.VisiblePosition = 15
    UltraGridColumn348.Header.VisiblePosition = 16
    UltraGridColumn349.Header.VisiblePosition = 17
    UltraGridColumn350.Header.VisiblePosition = 18
    UltraGridColumn351.Header.VisiblePosition = 19
    UltraGridColumn352.Header.VisiblePosition = 20
    UltraGridColumn353.Header.VisiblePosition = 21
    UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn332, UltraGridColumn333, UltraGridColumn334, UltraGridColumn335, UltraGridColumn336, UltraGridColumn337, UltraGridColumn338, UltraGridColumn339, UltraGridColumn340, UltraGridColumn341, UltraGridColumn342, UltraGridColumn343, UltraGridColumn344, UltraGridColumn345, UltraGridColumn346, UltraGridColumn347, UltraGridColumn348, UltraGridColumn349, UltraGridColumn350, UltraGridColumn351, UltraGridColumn352, UltraGridColumn353})
    UltraGridColumn354.Header.VisiblePosition = 0
    UltraGridColumn355.Header.VisiblePosition = 1
    UltraGridColumn356.Header.VisiblePosition = 2
    UltraGridColumn357.Header.VisiblePosition = 3
    UltraGridColumn358.Header.VisiblePosition = 4
    UltraGridColumn359.Header.VisiblePosition = 5
    UltraGridColumn360.Header.VisiblePosition = 6
    UltraGridColumn361.Header.VisiblePosition = 7
    UltraGridColumn362.Header.VisiblePosition = 8
    UltraGridColumn363.Header.VisiblePosition = 9
    UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn354, UltraGridColumn355, UltraGridColumn356, UltraGridColumn357, UltraGridColumn358, UltraGridColumn359, UltraGridColumn360, UltraGridColumn361, UltraGridColumn362, UltraGridColumn363})
    UltraGridColumn364.Header.VisiblePosition = 0
    UltraGridColumn365.Header.VisiblePosition = 1
    UltraGridColumn366.Header.VisiblePosition = 2
    UltraGridColumn367.Header.VisiblePosition = 3
    UltraGridColumn368.Header.VisiblePosition = 4
    UltraGridColumn369.Header.VisiblePosition = 5
    UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn364, UltraGridColumn365, UltraGridColumn366, UltraGridColumn367, UltraGridColumn368, UltraGridColumn369})
    UltraGridColumn370.Header.VisiblePosition = 0
    UltraGridColumn371.Header.VisiblePosition = 1
    UltraGridColumn372.Header.VisiblePosition = 2
    UltraGridColumn373.Header.VisiblePosition = 3
    UltraGridColumn374.Header.VisiblePosition = 4
    UltraGridColumn375.Header.VisiblePosition = 5
    UltraGridColumn376.Header.VisiblePosition = 6
    UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn370, UltraGridColumn371, UltraGridColumn372, UltraGridColumn373, UltraGridColumn374, UltraGridColumn375, UltraGridColumn376})
    UltraGridColumn377.Header.VisiblePosition = 0
    UltraGridColumn378.Header.VisiblePosition = 1
    UltraGridColumn379.Header.VisiblePosition = 2
    UltraGridColumn380.Header.VisiblePosition = 3
    UltraGridColumn381.Header.VisiblePosition = 4
    UltraGridColumn382.Header.VisiblePosition = 5
    UltraGridColumn383.Header.VisiblePosition = 6
    UltraGridColumn384.Header.VisiblePosition = 7
    UltraGridColumn385.Header.VisiblePosition = 8
    UltraGridColumn386.Header.VisiblePosition = 9
    UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn377, UltraGridColumn378, UltraGridColumn379, UltraGridColumn380, UltraGridColumn381, UltraGridColumn382, UltraGridColumn383, UltraGridColumn384, UltraGridColumn385, UltraGridColumn386})
    UltraGridColumn387.Header.VisiblePosition = 0
    UltraGridColumn388.Header.VisiblePosition = 1
    UltraGridColumn389.Header.VisiblePosition = 2
    UltraGridColumn390.Header.VisiblePosition = 3
    UltraGridColumn391.Header.VisiblePosition = 4
    UltraGridColumn392.Header.VisiblePosition = 5
    UltraGridColumn393.Header.VisiblePosition = 6
    UltraGridColumn394.Header.VisiblePosition = 7
    UltraGridColumn395.Header.VisiblePosition = 8
    UltraGridColumn396.Header.VisiblePosition = 9
    UltraGridColumn397.Header.VisiblePosition = 10
    UltraGridColumn398.Header.VisiblePosition = 11
    UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn387, UltraGridColumn388, UltraGridColumn389, UltraGridColumn390, UltraGridColumn391, UltraGridColumn392, UltraGridColumn393, UltraGridColumn394, UltraGridColumn395, UltraGridColumn396, UltraGridColumn397, UltraGridColumn398})
    UltraGridColumn399.Header.VisiblePosition = 0
    UltraGridColumn400.Header.VisiblePosition = 1
    UltraGridColumn401.Header.VisiblePosition = 2
    UltraGridColumn402.Header.VisiblePosition = 3
    UltraGridColumn403.Header.VisiblePosition = 4
    UltraGridColumn404.Header.VisiblePosition = 5
    UltraGridColumn405.Header.VisiblePosition = 6
    UltraGridColumn406.Header.VisiblePosition = 7
    UltraGridColumn407.Header.VisiblePosition = 8
    UltraGridColumn408.Header.VisiblePosition = 9
    UltraGridColumn409.Header.VisiblePosition = 10
    UltraGridColumn410.Header.VisiblePosition = 11
    UltraGridColumn411.Header.VisiblePosition = 12
    UltraGridColumn412.Header.VisiblePosition = 13
    UltraGridColumn413.Header.VisiblePosition = 14
    UltraGridColumn414.Header.VisiblePosition = 15
    UltraGridColumn415.Header.VisiblePosition = 16
    UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn399, UltraGridColumn400, UltraGridColumn401, UltraGridColumn402, UltraGridColumn403, UltraGridColumn404, UltraGridColumn405, UltraGridColumn406, UltraGridColumn407, UltraGridColumn408, UltraGridColumn409, UltraGridColumn410, UltraGridColumn411, UltraGridColumn412, UltraGridColumn413, UltraGridColumn414, UltraGridColumn415})
    UltraGridColumn416.Header.VisiblePosition = 0
    UltraGridColumn417.Header.VisiblePosition = 1
    UltraGridColumn418.Header.VisiblePosition = 2
    UltraGridColumn419.Header.VisiblePosition = 3
    UltraGridColumn420.Header.VisiblePosition = 4
    UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn416, UltraGridColumn417, UltraGridColumn418, UltraGridColumn419, UltraGridColumn420})
    UltraGridColumn421.Header.VisiblePosition = 0
    UltraGridColumn422.Header.VisiblePosition = 1
    UltraGridColumn423.Header.VisiblePosition = 2
    UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn421, UltraGridColumn422, UltraGridColumn423})
    UltraGridColumn424.Header.VisiblePosition = 0
    UltraGridColumn425.Header.VisiblePosition = 1
    UltraGridColumn426.Header.VisiblePosition = 2
    UltraGridColumn427.Header.VisiblePosition = 3
    UltraGridColumn428.Header.VisiblePosition = 4
    UltraGridColumn429.Header.VisiblePosition = 5
    UltraGridColumn430.Header.VisiblePosition = 6
    UltraGridColumn431.Header.VisiblePosition = 7
    UltraGridColumn432.Header.VisiblePosition = 8
    UltraGridColumn433.Header.VisiblePosition = 9
    UltraGridColumn434.Header.VisiblePosition = 10
    UltraGridColumn435.Header.VisiblePosition = 11
    UltraGridColumn436.Header.VisiblePosition = 12
    UltraGridColumn437.Header.VisiblePosition = 13
    UltraGridColumn438.Header.VisiblePosition = 14
    UltraGridColumn439.Header.VisiblePosition = 15
    UltraGridColumn440.Header.VisiblePosition = 16
    UltraGridColumn441.Header.VisiblePosition = 17
    UltraGridBand12.Columns.AddRange(New Object() {UltraGridColumn424, UltraGridColumn425, UltraGridColumn426, UltraGridColumn427, UltraGridColumn428, UltraGridColumn429, UltraGridColumn430, UltraGridColumn431, UltraGridColumn432, UltraGridColumn433, UltraGridColumn434, UltraGridColumn435, UltraGridColumn436, UltraGridColumn437, UltraGridColumn438, UltraGridColumn439, UltraGridColumn440, UltraGridColumn441})
    Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
    Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
    Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
    Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
    Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
    Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
    Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
    Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
    Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
    Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
    Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
    Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand12)
    Appearance5.BackColor = System.Drawing.Color.Navy
    Appearance5.ForeColor = System.Drawing.Color.White
    Me.ArticlesGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance5
    Me.ArticlesGrid.Location = New System.Drawing.Point(19, 252)
    Me.ArticlesGrid.Name = "Grid1"
    Me.ArticlesGrid.Size = New System.Drawing.Size(908, 198)
    Me.ArticlesGrid.TabIndex = 489
    '
    'ArticlesBindingSource
    '
    Me.ArticlesBindingSource.DataMember = "Articulos"
    Me.ArticlesBindingSource.DataSource = Me.ArticlesDataSet
    '
    'ArticlesDataSet
    '
    Me.ArticlesDataSet.DataSetName = "DsArticulos"
    Me.ArticlesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'Label8
    '
    Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
    Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label8.Location = New System.Drawing.Point(19, 217)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(908, 27)
    Me.Label8.TabIndex = 487
    Me.Label8.Text = "LISTA DE ARTÍCULOS A PROCESAR"
    Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'LoadSelectionButton
    '
    Me.LoadSelectionButton.BackColor = System.Drawing.Color.Transparent
    Me.LoadSelectionButton.CausesValidation = False
    Me.LoadSelectionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LoadSelectionButton.Location = New System.Drawing.Point(231, 140)
    Me.LoadSelectionButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.LoadSelectionButton.Name = "btnCargarSeleccion"
    Me.LoadSelectionButton.Size = New System.Drawing.Size(210, 29)
    Me.LoadSelectionButton.TabIndex = 482
    Me.LoadSelectionButton.TabStop = False
    Me.LoadSelectionButton.Tag = "2"
    Me.LoadSelectionButton.Text = ">>> CARGAR SELECCIÓN >>>"
    Me.LoadSelectionButton.UseVisualStyleBackColor = True
    '
    'BrowseFileButton
    '
    Me.BrowseFileButton.CausesValidation = False
    Me.BrowseFileButton.Location = New System.Drawing.Point(644, 178)
    Me.BrowseFileButton.Name = "btnFichero"
    Me.BrowseFileButton.Size = New System.Drawing.Size(25, 23)
    Me.BrowseFileButton.TabIndex = 474
    Me.BrowseFileButton.TabStop = False
    Me.BrowseFileButton.Text = "..."
    Me.BrowseFileButton.UseVisualStyleBackColor = True
    '
    'Label9
    '
    Me.Label9.AutoSize = True
    Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label9.Location = New System.Drawing.Point(16, 186)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(120, 15)
    Me.Label9.TabIndex = 472
    Me.Label9.Text = "Fichero de Artículos"
    '
    'SubfamilySearch2Button
    '
    Me.SubfamilySearch2Button.CausesValidation = False
    Me.SubfamilySearch2Button.Cfg01_ControlEnlace = Nothing
    Me.SubfamilySearch2Button.Cfg02_TablaSQL = Nothing
    Me.SubfamilySearch2Button.Cfg03_ColumnasSQL = "*"
    Me.SubfamilySearch2Button.Cfg04_WhereSQL = ""
    Me.SubfamilySearch2Button.Cfg05_OrderBySQL = ""
    Me.SubfamilySearch2Button.Cfg06_Enlazado_A_Clave = False
    Me.SubfamilySearch2Button.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SubfamilySearch2Button.Location = New System.Drawing.Point(644, 45)
    Me.SubfamilySearch2Button.Name = "SubBuscar2"
    Me.SubfamilySearch2Button.Size = New System.Drawing.Size(25, 22)
    Me.SubfamilySearch2Button.TabIndex = 463
    Me.SubfamilySearch2Button.TabStop = False
    Me.SubfamilySearch2Button.Text = "..."
    Me.SubfamilySearch2Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.SubfamilySearch2Button.UseVisualStyleBackColor = True
    '
    'SubfamilyEnd2Label
    '
    Me.SubfamilyEnd2Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.SubfamilyEnd2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.SubfamilyEnd2Label.Cfg01_ControlEnlace = Nothing
    Me.SubfamilyEnd2Label.cfg02_TablaLectura = Nothing
    Me.SubfamilyEnd2Label.cfg03_ColumnaLectura = Nothing
    Me.SubfamilyEnd2Label.cfg04_ColumnaMostrar = Nothing
    Me.SubfamilyEnd2Label.Location = New System.Drawing.Point(675, 45)
    Me.SubfamilyEnd2Label.Name = "CASub2"
    Me.SubfamilyEnd2Label.Size = New System.Drawing.Size(258, 21)
    Me.SubfamilyEnd2Label.TabIndex = 462
    Me.SubfamilyEnd2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SubfamilyEnd2Label.UseMnemonic = False
    '
    'SubfamilyEnd2Editor
    '
    Me.SubfamilyEnd2Editor.Location = New System.Drawing.Point(566, 45)
    Me.SubfamilyEnd2Editor.Name = "UMSub2"
    Me.SubfamilyEnd2Editor.Size = New System.Drawing.Size(72, 22)
    Me.SubfamilyEnd2Editor.TabIndex = 461
    Me.SubfamilyEnd2Editor.Value = Nothing
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(456, 47)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(76, 15)
    Me.Label5.TabIndex = 460
    Me.Label5.Text = "Subfam. Fin."
    '
    'SubfamilySearch1Button
    '
    Me.SubfamilySearch1Button.CausesValidation = False
    Me.SubfamilySearch1Button.Cfg01_ControlEnlace = Nothing
    Me.SubfamilySearch1Button.Cfg02_TablaSQL = Nothing
    Me.SubfamilySearch1Button.Cfg03_ColumnasSQL = "*"
    Me.SubfamilySearch1Button.Cfg04_WhereSQL = ""
    Me.SubfamilySearch1Button.Cfg05_OrderBySQL = ""
    Me.SubfamilySearch1Button.Cfg06_Enlazado_A_Clave = False
    Me.SubfamilySearch1Button.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SubfamilySearch1Button.Location = New System.Drawing.Point(644, 15)
    Me.SubfamilySearch1Button.Name = "SubBuscar1"
    Me.SubfamilySearch1Button.Size = New System.Drawing.Size(25, 20)
    Me.SubfamilySearch1Button.TabIndex = 459
    Me.SubfamilySearch1Button.TabStop = False
    Me.SubfamilySearch1Button.Text = "..."
    Me.SubfamilySearch1Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.SubfamilySearch1Button.UseVisualStyleBackColor = True
    '
    'SubfamilyStart1Label
    '
    Me.SubfamilyStart1Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.SubfamilyStart1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.SubfamilyStart1Label.Cfg01_ControlEnlace = Nothing
    Me.SubfamilyStart1Label.cfg02_TablaLectura = Nothing
    Me.SubfamilyStart1Label.cfg03_ColumnaLectura = Nothing
    Me.SubfamilyStart1Label.cfg04_ColumnaMostrar = Nothing
    Me.SubfamilyStart1Label.Location = New System.Drawing.Point(675, 15)
    Me.SubfamilyStart1Label.Name = "CASub1"
    Me.SubfamilyStart1Label.Size = New System.Drawing.Size(258, 21)
    Me.SubfamilyStart1Label.TabIndex = 458
    Me.SubfamilyStart1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SubfamilyStart1Label.UseMnemonic = False
    '
    'SubfamilyStart1Editor
    '
    Me.SubfamilyStart1Editor.Location = New System.Drawing.Point(566, 14)
    Me.SubfamilyStart1Editor.Name = "UMSub1"
    Me.SubfamilyStart1Editor.Size = New System.Drawing.Size(72, 22)
    Me.SubfamilyStart1Editor.TabIndex = 457
    Me.SubfamilyStart1Editor.Value = Nothing
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.Location = New System.Drawing.Point(456, 17)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(73, 15)
    Me.Label6.TabIndex = 456
    Me.Label6.Text = "Subfam. Ini."
    '
    'FamilyStart1Label
    '
    Me.FamilyStart1Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.FamilyStart1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.FamilyStart1Label.Cfg01_ControlEnlace = Nothing
    Me.FamilyStart1Label.cfg02_TablaLectura = Nothing
    Me.FamilyStart1Label.cfg03_ColumnaLectura = Nothing
    Me.FamilyStart1Label.cfg04_ColumnaMostrar = Nothing
    Me.FamilyStart1Label.Location = New System.Drawing.Point(231, 14)
    Me.FamilyStart1Label.Name = "CAFam1"
    Me.FamilyStart1Label.Size = New System.Drawing.Size(210, 21)
    Me.FamilyStart1Label.TabIndex = 442
    Me.FamilyStart1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.FamilyStart1Label.UseMnemonic = False
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(16, 18)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(53, 15)
    Me.Label4.TabIndex = 440
    Me.Label4.Text = "Fam. Ini."
    '
    'FamilySearch1Button
    '
    Me.FamilySearch1Button.CausesValidation = False
    Me.FamilySearch1Button.Cfg01_ControlEnlace = Nothing
    Me.FamilySearch1Button.Cfg02_TablaSQL = Nothing
    Me.FamilySearch1Button.Cfg03_ColumnasSQL = "*"
    Me.FamilySearch1Button.Cfg04_WhereSQL = ""
    Me.FamilySearch1Button.Cfg05_OrderBySQL = ""
    Me.FamilySearch1Button.Cfg06_Enlazado_A_Clave = False
    Me.FamilySearch1Button.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FamilySearch1Button.Location = New System.Drawing.Point(200, 14)
    Me.FamilySearch1Button.Name = "FamBuscar1"
    Me.FamilySearch1Button.Size = New System.Drawing.Size(25, 22)
    Me.FamilySearch1Button.TabIndex = 443
    Me.FamilySearch1Button.TabStop = False
    Me.FamilySearch1Button.Text = "..."
    Me.FamilySearch1Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.FamilySearch1Button.UseVisualStyleBackColor = True
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(16, 49)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(56, 15)
    Me.Label3.TabIndex = 444
    Me.Label3.Text = "Fam. Fin."
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(456, 114)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(49, 15)
    Me.Label2.TabIndex = 436
    Me.Label2.Text = "Art. Fin."
    '
    'FamilyEnd2Label
    '
    Me.FamilyEnd2Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.FamilyEnd2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.FamilyEnd2Label.Cfg01_ControlEnlace = Nothing
    Me.FamilyEnd2Label.cfg02_TablaLectura = Nothing
    Me.FamilyEnd2Label.cfg03_ColumnaLectura = Nothing
    Me.FamilyEnd2Label.cfg04_ColumnaMostrar = Nothing
    Me.FamilyEnd2Label.Location = New System.Drawing.Point(231, 45)
    Me.FamilyEnd2Label.Name = "CAFam2"
    Me.FamilyEnd2Label.Size = New System.Drawing.Size(210, 21)
    Me.FamilyEnd2Label.TabIndex = 446
    Me.FamilyEnd2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.FamilyEnd2Label.UseMnemonic = False
    '
    'FamilySearch2Button
    '
    Me.FamilySearch2Button.CausesValidation = False
    Me.FamilySearch2Button.Cfg01_ControlEnlace = Nothing
    Me.FamilySearch2Button.Cfg02_TablaSQL = Nothing
    Me.FamilySearch2Button.Cfg03_ColumnasSQL = "*"
    Me.FamilySearch2Button.Cfg04_WhereSQL = ""
    Me.FamilySearch2Button.Cfg05_OrderBySQL = ""
    Me.FamilySearch2Button.Cfg06_Enlazado_A_Clave = False
    Me.FamilySearch2Button.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FamilySearch2Button.Location = New System.Drawing.Point(200, 45)
    Me.FamilySearch2Button.Name = "FamBuscar2"
    Me.FamilySearch2Button.Size = New System.Drawing.Size(25, 22)
    Me.FamilySearch2Button.TabIndex = 447
    Me.FamilySearch2Button.TabStop = False
    Me.FamilySearch2Button.Text = "..."
    Me.FamilySearch2Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.FamilySearch2Button.UseVisualStyleBackColor = True
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(456, 83)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(46, 15)
    Me.Label1.TabIndex = 433
    Me.Label1.Text = "Art. Ini."
    '
    'ProcessingLabel
    '
    Appearance6.BackColor = System.Drawing.Color.Black
    Appearance6.BackColor2 = System.Drawing.Color.Black
    Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance6.BorderAlpha = Infragistics.Win.Alpha.Opaque
    Appearance6.BorderColor = System.Drawing.Color.Transparent
    Appearance6.BorderColor3DBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
    Appearance6.FontData.BoldAsString = "True"
    Appearance6.FontData.Name = "Arial"
    Appearance6.FontData.SizeInPoints = 12.0!
    Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
    Appearance6.TextHAlign = Infragistics.Win.HAlign.Left
    Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
    Me.ProcessingLabel.Appearance = Appearance6
    Me.ProcessingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
    Me.ProcessingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
    Me.ProcessingLabel.Location = New System.Drawing.Point(5, 565)
    Me.ProcessingLabel.Name = "lblProcesando"
    Me.ProcessingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ProcessingLabel.Size = New System.Drawing.Size(946, 35)
    Me.ProcessingLabel.TabIndex = 467
    Me.ProcessingLabel.Text = "PROCESANDO . . ."
    Me.ProcessingLabel.Visible = False
    '
    'ProcessButton
    '
    Me.ProcessButton.Appearance = Appearance7
    Me.ProcessButton.BackColor = System.Drawing.Color.Transparent
    Me.ProcessButton.ConHover = True
    Me.ProcessButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.ProcessButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ProcessButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ocultar
    Me.ProcessButton.Image = Nothing
    Me.ProcessButton.Location = New System.Drawing.Point(730, 13)
    Me.ProcessButton.Name = "btnProcesar"
    Me.ProcessButton.PressedAppearance = Appearance7
    Me.ProcessButton.Size = New System.Drawing.Size(203, 41)
    Me.ProcessButton.TabIndex = 70
    Me.ProcessButton.Text = "PROCESAR"
    Me.ProcessButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.ProcessButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
    '
    'ExitButton
    '
    Me.ExitButton.Appearance = Appearance8
    Me.ExitButton.BackColor = System.Drawing.Color.Transparent
    Me.ExitButton.ConHover = True
    Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
    Me.ExitButton.Image = Nothing
    Me.ExitButton.Location = New System.Drawing.Point(23, 13)
    Me.ExitButton.Name = "btnSalir"
    Me.ExitButton.PressedAppearance = Appearance8
    Me.ExitButton.Size = New System.Drawing.Size(195, 41)
    Me.ExitButton.TabIndex = 69
    Me.ExitButton.Text = "SALIR"
    Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
    '
    'HelpButton
    '
    Me.HelpButton.Appearance = Appearance9
    Me.HelpButton.BackColor = System.Drawing.Color.Transparent
    Me.HelpButton.ConHover = True
    Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
    Me.HelpButton.Image = Nothing
    Me.HelpButton.Location = New System.Drawing.Point(251, 13)
    Me.HelpButton.Name = "btnAyuda"
    Me.HelpButton.PressedAppearance = Appearance9
    Me.HelpButton.Size = New System.Drawing.Size(194, 41)
    Me.HelpButton.TabIndex = 68
    Me.HelpButton.Text = "AYUDA"
    Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
    '
    'ClearButton
    '
    Me.ClearButton.Appearance = Appearance10
    Me.ClearButton.BackColor = System.Drawing.Color.Transparent
    Me.ClearButton.ConHover = True
    Me.ClearButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ClearButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
    Me.ClearButton.Image = Nothing
    Me.ClearButton.Location = New System.Drawing.Point(490, 13)
    Me.ClearButton.Name = "btnBorrar"
    Me.ClearButton.PressedAppearance = Appearance10
    Me.ClearButton.Size = New System.Drawing.Size(197, 41)
    Me.ClearButton.TabIndex = 71
    Me.ClearButton.Text = "BORRAR"
    Me.ClearButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.ClearButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
    '
    'FormInactivarArticulos
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(956, 672)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Name = "FormInactivarArticulos"
    Me.Text = "INACTIVAR ARTÍCULOS"
    Me.PanelPie.ResumeLayout(False)
    Me.PanelPpal.ResumeLayout(False)
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    CType(Me.ArticleEnd2Editor, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ArticleStart1Editor, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FamilyEnd2Editor, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FamilyStart1Editor, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DepartmentEnd2Editor, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DepartmentStart1Editor, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox4.ResumeLayout(False)
    Me.GroupBox4.PerformLayout()
    CType(Me.SellableOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox2.ResumeLayout(False)
    Me.GroupBox2.PerformLayout()
    CType(Me.PurchaseBlockOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ArticlesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SubfamilyEnd2Editor, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SubfamilyStart1Editor, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub

  Friend WithEvents GroupBox1 As GroupBox
  Friend WithEvents BrowseFileButton As TellaNoBotonClick
  Friend WithEvents Label9 As Label
  Friend WithEvents SubfamilySearch2Button As TellaNoBotonBuscador
  Friend WithEvents SubfamilyEnd2Label As TellaNoLabelAsociado
  Friend WithEvents SubfamilyEnd2Editor As TellaNoEditorNumerico
  Friend WithEvents Label5 As Label
  Friend WithEvents SubfamilySearch1Button As TellaNoBotonBuscador
  Friend WithEvents SubfamilyStart1Label As TellaNoLabelAsociado
  Friend WithEvents SubfamilyStart1Editor As TellaNoEditorNumerico
  Friend WithEvents Label6 As Label
  Friend WithEvents FamilyStart1Label As TellaNoLabelAsociado
  Friend WithEvents Label4 As Label
  Friend WithEvents FamilySearch1Button As TellaNoBotonBuscador
  Friend WithEvents Label3 As Label
  Friend WithEvents FamilyEnd2Label As TellaNoLabelAsociado
  Friend WithEvents FamilySearch2Button As TellaNoBotonBuscador
  Friend WithEvents ProcessingLabel As Infragistics.Win.Misc.UltraLabel
  Friend WithEvents ProcessButton As TellaNoBotonSinFoco
  Friend WithEvents ExitButton As TellaNoBotonSinFoco
  Friend WithEvents HelpButton As TellaNoBotonSinFoco
  Friend WithEvents Label2 As Label
  Friend WithEvents Label1 As Label
  Friend WithEvents LoadSelectionButton As TellaNoBotonClick
  Friend WithEvents Label8 As Label
  Friend WithEvents ArticlesGrid As TellaNoGrid
  Friend WithEvents ClearButton As TellaNoBotonSinFoco
  Friend WithEvents ArticleStart1Label As TellaNoLabelAsociado
  Friend WithEvents ArticleSearch1Button As TellaNoBotonBuscador
  Friend WithEvents ArticleEnd2Label As TellaNoLabelAsociado
  Friend WithEvents ArticleSearch2Button As TellaNoBotonBuscador
  Friend WithEvents InventoriableCheckBox As System.Windows.Forms.CheckBox
  Friend WithEvents LoadFileButton As TellaNoBotonClick
  Friend WithEvents FilePathTextBox As TextBox
  Protected WithEvents FileDialog As OpenFileDialog
  Friend WithEvents ArticlesBindingSource As BindingSource
  Friend WithEvents ArticlesDataSet As CapaDatos.DsArticulos
  Friend WithEvents GroupBox2 As GroupBox
  Friend WithEvents PurchaseBlockCheckBox As CheckBox
  Friend WithEvents PurchaseBlockOptionSet As TellaNoEditorOption
  Friend WithEvents GroupBox4 As GroupBox
  Friend WithEvents SellableOptionSet As TellaNoEditorOption
  Friend WithEvents SellableCheckBox As CheckBox
  Friend WithEvents DepartmentSearch2Button As TellaNoBotonBuscador
  Friend WithEvents DepartmentEnd2Label As TellaNoLabelAsociado
  Friend WithEvents DepartmentEnd2Editor As TellaNoEditorNumerico
  Friend WithEvents Label7 As Label
  Friend WithEvents DepartmentSearch1Button As TellaNoBotonBuscador
  Friend WithEvents DepartmentStart1Label As TellaNoLabelAsociado
  Friend WithEvents DepartmentStart1Editor As TellaNoEditorNumerico
  Friend WithEvents Label10 As Label
  Friend WithEvents ArticleEnd2Editor As TellaNoEditorNumerico
  Friend WithEvents ArticleStart1Editor As TellaNoEditorNumerico
  Friend WithEvents FamilyEnd2Editor As TellaNoEditorNumerico
  Friend WithEvents FamilyStart1Editor As TellaNoEditorNumerico
End Class
