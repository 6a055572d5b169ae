Imports System.ComponentModel
Imports System.Windows.Forms
Imports CapaUtil

Partial Class ArticleForm2
    Inherits FormBaseVisual

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.SecondTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.OptionCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.LabelFormatter = New CapaUtil.TellaNoLabelFormat()
        Me.FormatLabel = New System.Windows.Forms.Label()
        Me.OptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ButtonFifteen = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonSixteen = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonTwentyTwo = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonSeventeen = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonEighteen = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonNineteen = New CapaUtil.TellaNoBotonSinFoco()
        Me.ResultsGrid = New CapaUtil.TellaNoGrid()
        Me.ItemsBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DsArticulos = New CapaDatos.DsArticulos()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.OptionEditorTwo = New CapaUtil.TellaNoEditorOption()
        Me.OptionEditorThree = New CapaUtil.TellaNoEditorOption()
        Me.HiddenLabel = New System.Windows.Forms.Label()
        Me.OptionEditor = New CapaUtil.TellaNoEditorOption()
        Me.ItemsGroup = New System.Windows.Forms.GroupBox()
        Me.NumericEditorThree = New CapaUtil.TellaNoEditorNumerico()
        Me.NumericEditorFour = New CapaUtil.TellaNoEditorNumerico()
        Me.NumericEditorFive = New CapaUtil.TellaNoEditorNumerico()
        Me.NumericEditorSix = New CapaUtil.TellaNoEditorNumerico()
        Me.NumericEditorSeven = New CapaUtil.TellaNoEditorNumerico()
        Me.NumericEditorEight = New CapaUtil.TellaNoEditorNumerico()
        Me.NumericEditorOne = New CapaUtil.TellaNoEditorNumerico()
        Me.NumericEditorTwo = New CapaUtil.TellaNoEditorNumerico()
        Me.EnableCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.DisableCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.HideCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.ButtonThirteen = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonFourteen = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonFive = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonSix = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonSeven = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonEight = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ButtonNine = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonTen = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonEleven = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonTwelve = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.FirstCheckList = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonTwenty = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonTwo = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonOne = New CapaUtil.TellaNoBotonSinFoco()
        Me.FirstTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonTwentyOne = New CapaUtil.TellaNoBotonSinFoco()
        Me.SecondCheckList = New System.Windows.Forms.CheckedListBox()
        Me.ButtonFour = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonThree = New CapaUtil.TellaNoBotonSinFoco()
        Me.MainTabs = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.SecondTabPage.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.OptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsGroup.SuspendLayout()
        CType(Me.OptionEditorTwo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionEditorThree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemsGroup.SuspendLayout()
        CType(Me.NumericEditorThree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEditorFour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEditorFive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEditorSix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEditorSeven, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEditorEight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEditorOne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEditorTwo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.FirstTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 679)
        '
        'SecondTabPage
        '
        Me.SecondTabPage.Controls.Add(Me.Panel2)
        Me.SecondTabPage.Controls.Add(Me.Panel1)
        Me.SecondTabPage.Controls.Add(Me.ResultsGrid)
        Me.SecondTabPage.Controls.Add(Me.OptionsGroup)
        Me.SecondTabPage.Controls.Add(Me.ItemsGroup)
        Me.SecondTabPage.Location = New System.Drawing.Point(1, 23)
        Me.SecondTabPage.Name = "UltraTabPageControl4"
        Me.SecondTabPage.Size = New System.Drawing.Size(968, 640)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.OptionCheck)
        Me.Panel2.Controls.Add(Me.LabelFormatter)
        Me.Panel2.Controls.Add(Me.FormatLabel)
        Me.Panel2.Controls.Add(Me.OptionSet)
        Me.Panel2.Controls.Add(Me.ButtonFifteen)
        Me.Panel2.Controls.Add(Me.ButtonSixteen)
        Me.Panel2.Location = New System.Drawing.Point(12, 572)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(543, 64)
        Me.Panel2.TabIndex = 72
        '
        'OptionCheck
        '
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.OptionCheck.Appearance = Appearance1
        Me.OptionCheck.Location = New System.Drawing.Point(5, 3)
        Me.OptionCheck.Name = "uchk_fijarcodesc"
        Me.OptionCheck.Size = New System.Drawing.Size(179, 20)
        Me.OptionCheck.TabIndex = 83
        Me.OptionCheck.Text = "Fijar Código y Descripción"
        '
        'LabelFormatter
        '
        Me.LabelFormatter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormatter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormatter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormatter.Location = New System.Drawing.Point(433, 32)
        Me.LabelFormatter.Name = "lbl_total"
        Me.LabelFormatter.Size = New System.Drawing.Size(84, 23)
        Me.LabelFormatter.TabIndex = 65
        Me.LabelFormatter.Text = "0"
        Me.LabelFormatter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormatter.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LabelFormatter.VerFechaLimite = New Date(CType(0, Long))
        '
        'FormatLabel
        '
        Me.FormatLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormatLabel.Location = New System.Drawing.Point(397, 7)
        Me.FormatLabel.Name = "LblFecha"
        Me.FormatLabel.Size = New System.Drawing.Size(150, 19)
        Me.FormatLabel.TabIndex = 64
        Me.FormatLabel.Text = "Total Artículos Cargados"
        Me.FormatLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OptionSet
        '
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.SizeInPoints = 9.0!
        Me.OptionSet.Appearance = Appearance17
        Me.OptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OptionSet.CheckedIndex = 0
        Me.OptionSet.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Izquierda-Derecha"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Arriba-Abajo"
        Me.OptionSet.Items.Add(ValueListItem1)
        Me.OptionSet.Items.Add(ValueListItem2)
        Me.OptionSet.Location = New System.Drawing.Point(5, 24)
        Me.OptionSet.Name = "uopt_edicion"
        Me.OptionSet.Size = New System.Drawing.Size(155, 35)
        Me.OptionSet.TabIndex = 22
        Me.OptionSet.Text = "Izquierda-Derecha"
        '
        'ButtonFifteen
        '
        Me.ButtonFifteen.Appearance = Appearance3
        Me.ButtonFifteen.BackColor = System.Drawing.Color.Transparent
        Me.ButtonFifteen.ConHover = True
        Me.ButtonFifteen.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonFifteen.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonFifteen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFifteen.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonFifteen.Image = Nothing
        Me.ButtonFifteen.Location = New System.Drawing.Point(190, 9)
        Me.ButtonFifteen.Name = "btn_cambiar_col"
        Me.ButtonFifteen.PressedAppearance = Appearance3
        Me.ButtonFifteen.Size = New System.Drawing.Size(113, 45)
        Me.ButtonFifteen.TabIndex = 23
        Me.ButtonFifteen.Text = "CAMBIAR TODA LA COLUMNA"
        Me.ButtonFifteen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonFifteen.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ButtonSixteen
        '
        Me.ButtonSixteen.Appearance = Appearance4
        Me.ButtonSixteen.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSixteen.ConHover = True
        Me.ButtonSixteen.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSixteen.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonSixteen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSixteen.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonSixteen.Image = Nothing
        Me.ButtonSixteen.Location = New System.Drawing.Point(308, 9)
        Me.ButtonSixteen.Name = "btn_utilidades"
        Me.ButtonSixteen.PressedAppearance = Appearance4
        Me.ButtonSixteen.Size = New System.Drawing.Size(84, 45)
        Me.ButtonSixteen.TabIndex = 24
        Me.ButtonSixteen.Text = "MODIFICAR PRECIOS"
        Me.ButtonSixteen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSixteen.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ButtonTwentyTwo)
        Me.Panel1.Controls.Add(Me.ButtonSeventeen)
        Me.Panel1.Controls.Add(Me.ButtonEighteen)
        Me.Panel1.Controls.Add(Me.ButtonNineteen)
        Me.Panel1.Location = New System.Drawing.Point(561, 572)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(396, 64)
        Me.Panel1.TabIndex = 71
        '
        'ButtonTwentyTwo
        '
        Me.ButtonTwentyTwo.Appearance = Appearance5
        Me.ButtonTwentyTwo.BackColor = System.Drawing.Color.Transparent
        Me.ButtonTwentyTwo.ConHover = True
        Me.ButtonTwentyTwo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonTwentyTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTwentyTwo.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonTwentyTwo.Image = Nothing
        Me.ButtonTwentyTwo.Location = New System.Drawing.Point(297, 9)
        Me.ButtonTwentyTwo.Name = "btn_Teclado"
        Me.ButtonTwentyTwo.PressedAppearance = Appearance5
        Me.ButtonTwentyTwo.Size = New System.Drawing.Size(91, 45)
        Me.ButtonTwentyTwo.TabIndex = 28
        Me.ButtonTwentyTwo.Text = "Teclado"
        Me.ButtonTwentyTwo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonTwentyTwo.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ButtonSeventeen
        '
        Me.ButtonSeventeen.Appearance = Appearance6
        Me.ButtonSeventeen.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSeventeen.ConHover = True
        Me.ButtonSeventeen.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSeventeen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSeventeen.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ButtonSeventeen.Image = Nothing
        Me.ButtonSeventeen.Location = New System.Drawing.Point(6, 9)
        Me.ButtonSeventeen.Name = "btn_salir"
        Me.ButtonSeventeen.PressedAppearance = Appearance6
        Me.ButtonSeventeen.Size = New System.Drawing.Size(91, 45)
        Me.ButtonSeventeen.TabIndex = 27
        Me.ButtonSeventeen.Text = "SALIR"
        Me.ButtonSeventeen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSeventeen.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ButtonEighteen
        '
        Me.ButtonEighteen.Appearance = Appearance7
        Me.ButtonEighteen.BackColor = System.Drawing.Color.Transparent
        Me.ButtonEighteen.ConHover = True
        Me.ButtonEighteen.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonEighteen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEighteen.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonEighteen.Image = Nothing
        Me.ButtonEighteen.Location = New System.Drawing.Point(200, 9)
        Me.ButtonEighteen.Name = "btn_actualizar"
        Me.ButtonEighteen.PressedAppearance = Appearance7
        Me.ButtonEighteen.Size = New System.Drawing.Size(91, 45)
        Me.ButtonEighteen.TabIndex = 26
        Me.ButtonEighteen.Text = "ACTUALIZAR"
        Me.ButtonEighteen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonEighteen.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ButtonNineteen
        '
        Me.ButtonNineteen.Appearance = Appearance18
        Me.ButtonNineteen.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNineteen.ConHover = True
        Me.ButtonNineteen.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNineteen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNineteen.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.ButtonNineteen.Image = Nothing
        Me.ButtonNineteen.Location = New System.Drawing.Point(103, 9)
        Me.ButtonNineteen.Name = "btn_ayuda"
        Me.ButtonNineteen.PressedAppearance = Appearance18
        Me.ButtonNineteen.Size = New System.Drawing.Size(91, 45)
        Me.ButtonNineteen.TabIndex = 25
        Me.ButtonNineteen.Text = "AYUDA"
        Me.ButtonNineteen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNineteen.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ResultsGrid
        '
        Me.ResultsGrid.ArribaAbajo = False
        Me.ResultsGrid.AsignarLayoutEdicion = False
        Me.ResultsGrid.AsignarLayoutLectura = False
        Me.ResultsGrid.BloquearEdicion = False
        Me.ResultsGrid.DataSource = Me.ItemsBindingSource
        Appearance20.BackColor = System.Drawing.Color.White
        Me.ResultsGrid.DisplayLayout.Appearance = Appearance20
        UltraGridColumn1.Header.Caption = "Código"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.Caption = "Descripción"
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
        UltraGridColumn176.Header.VisiblePosition = 176
        UltraGridColumn177.Header.VisiblePosition = 178
        UltraGridColumn178.Header.VisiblePosition = 179
        UltraGridColumn179.Header.VisiblePosition = 181
        UltraGridColumn180.Header.VisiblePosition = 184
        UltraGridColumn181.Header.VisiblePosition = 188
        UltraGridColumn182.Header.VisiblePosition = 175
        UltraGridColumn183.Header.VisiblePosition = 182
        UltraGridColumn184.Header.VisiblePosition = 185
        UltraGridColumn185.Header.VisiblePosition = 186
        UltraGridColumn186.Header.VisiblePosition = 189
        UltraGridColumn187.Header.VisiblePosition = 190
        UltraGridColumn188.Header.VisiblePosition = 192
        UltraGridColumn189.Header.VisiblePosition = 196
        UltraGridColumn190.Header.VisiblePosition = 199
        UltraGridColumn191.Header.VisiblePosition = 203
        UltraGridColumn192.Header.VisiblePosition = 205
        UltraGridColumn193.Header.VisiblePosition = 207
        UltraGridColumn194.Header.VisiblePosition = 193
        UltraGridColumn195.Header.VisiblePosition = 194
        UltraGridColumn196.Header.VisiblePosition = 197
        UltraGridColumn197.Header.VisiblePosition = 201
        UltraGridColumn198.Header.VisiblePosition = 198
        UltraGridColumn199.Header.VisiblePosition = 200
        UltraGridColumn200.Header.VisiblePosition = 202
        UltraGridColumn201.Header.VisiblePosition = 204
        UltraGridColumn202.Header.VisiblePosition = 206
        UltraGridColumn203.Header.VisiblePosition = 208
        UltraGridColumn204.Header.VisiblePosition = 209
        UltraGridColumn205.Header.VisiblePosition = 211
        UltraGridColumn206.Header.VisiblePosition = 212
        UltraGridColumn207.Header.VisiblePosition = 213
        UltraGridColumn208.Header.VisiblePosition = 214
        UltraGridColumn209.Header.VisiblePosition = 215
        UltraGridColumn210.Header.VisiblePosition = 217
        UltraGridColumn211.Header.VisiblePosition = 219
        UltraGridColumn212.Header.VisiblePosition = 221
        UltraGridColumn213.Header.VisiblePosition = 223
        UltraGridColumn214.Header.VisiblePosition = 224
        UltraGridColumn215.Header.VisiblePosition = 226
        UltraGridColumn216.Header.VisiblePosition = 216
        UltraGridColumn217.Header.VisiblePosition = 218
        UltraGridColumn218.Header.VisiblePosition = 220
        UltraGridColumn219.Header.VisiblePosition = 222
        UltraGridColumn220.Header.VisiblePosition = 225
        UltraGridColumn221.Header.VisiblePosition = 227
        UltraGridColumn222.Header.VisiblePosition = 228
        UltraGridColumn223.Header.VisiblePosition = 229
        UltraGridColumn224.Header.VisiblePosition = 230
        UltraGridColumn225.Header.VisiblePosition = 231
        UltraGridColumn226.Header.VisiblePosition = 233
        UltraGridColumn227.Header.VisiblePosition = 235
        UltraGridColumn228.Header.VisiblePosition = 239
        UltraGridColumn229.Header.VisiblePosition = 243
        UltraGridColumn230.Header.VisiblePosition = 245
        UltraGridColumn231.Header.VisiblePosition = 247
        UltraGridColumn232.Header.VisiblePosition = 232
        UltraGridColumn233.Header.VisiblePosition = 234
        UltraGridColumn234.Header.VisiblePosition = 237
        UltraGridColumn235.Header.VisiblePosition = 241
        UltraGridColumn236.Header.VisiblePosition = 236
        UltraGridColumn237.Header.VisiblePosition = 238
        UltraGridColumn238.Header.VisiblePosition = 240
        UltraGridColumn239.Header.VisiblePosition = 242
        UltraGridColumn240.Header.VisiblePosition = 244
        UltraGridColumn241.Header.VisiblePosition = 246
        UltraGridColumn242.Header.VisiblePosition = 248
        UltraGridColumn243.Header.VisiblePosition = 249
        UltraGridColumn244.Header.VisiblePosition = 250
        UltraGridColumn245.Header.VisiblePosition = 251
        UltraGridColumn246.Header.VisiblePosition = 252
        UltraGridColumn247.Header.VisiblePosition = 253
        UltraGridColumn248.Header.VisiblePosition = 254
        UltraGridColumn249.Header.VisiblePosition = 255
        UltraGridColumn250.Header.VisiblePosition = 256
        UltraGridColumn251.Header.VisiblePosition = 257
        UltraGridColumn252.Header.VisiblePosition = 258
        UltraGridColumn253.Header.VisiblePosition = 259
        UltraGridColumn254.Header.VisiblePosition = 260
        UltraGridColumn255.Header.VisiblePosition = 261
        UltraGridColumn256.Header.VisiblePosition = 263
        UltraGridColumn257.Header.VisiblePosition = 266
        UltraGridColumn258.Header.VisiblePosition = 268
        UltraGridColumn259.Header.VisiblePosition = 270
        UltraGridColumn260.Header.VisiblePosition = 272
        UltraGridColumn261.Header.VisiblePosition = 262
        UltraGridColumn262.Header.VisiblePosition = 264
        UltraGridColumn263.Header.VisiblePosition = 265
        UltraGridColumn264.Header.VisiblePosition = 267
        UltraGridColumn265.Header.VisiblePosition = 269
        UltraGridColumn266.Header.VisiblePosition = 271
        UltraGridColumn267.Header.VisiblePosition = 273
        UltraGridColumn268.Header.VisiblePosition = 274
        UltraGridColumn269.Header.VisiblePosition = 276
        UltraGridColumn270.Header.VisiblePosition = 280
        UltraGridColumn271.Header.VisiblePosition = 284
        UltraGridColumn272.Header.VisiblePosition = 286
        UltraGridColumn273.Header.VisiblePosition = 288
        UltraGridColumn274.Header.VisiblePosition = 290
        UltraGridColumn275.Header.VisiblePosition = 292
        UltraGridColumn276.Header.VisiblePosition = 294
        UltraGridColumn277.Header.VisiblePosition = 296
        UltraGridColumn278.Header.VisiblePosition = 298
        UltraGridColumn279.Header.VisiblePosition = 300
        UltraGridColumn280.Header.VisiblePosition = 277
        UltraGridColumn281.Header.VisiblePosition = 278
        UltraGridColumn282.Header.VisiblePosition = 281
        UltraGridColumn283.Header.VisiblePosition = 282
        UltraGridColumn284.Header.VisiblePosition = 285
        UltraGridColumn285.Header.VisiblePosition = 287
        UltraGridColumn286.Header.VisiblePosition = 289
        UltraGridColumn287.Header.VisiblePosition = 291
        UltraGridColumn288.Header.VisiblePosition = 293
        UltraGridColumn289.Header.VisiblePosition = 295
        UltraGridColumn290.Header.VisiblePosition = 297
        UltraGridColumn291.Header.VisiblePosition = 299
        UltraGridColumn292.Header.VisiblePosition = 301
        UltraGridColumn293.Header.VisiblePosition = 302
        UltraGridColumn294.Header.VisiblePosition = 303
        UltraGridColumn295.Header.VisiblePosition = 304
        UltraGridColumn296.Header.VisiblePosition = 305
        UltraGridColumn297.Header.VisiblePosition = 306
        UltraGridColumn298.Header.VisiblePosition = 307
        UltraGridColumn299.Header.VisiblePosition = 308
        UltraGridColumn300.Header.VisiblePosition = 310
        UltraGridColumn301.Header.VisiblePosition = 312
        UltraGridColumn302.Header.VisiblePosition = 314
        UltraGridColumn303.Header.VisiblePosition = 315
        UltraGridColumn304.Header.VisiblePosition = 316
        UltraGridColumn305.Header.VisiblePosition = 317
        UltraGridColumn306.Header.VisiblePosition = 318
        UltraGridColumn307.Header.VisiblePosition = 319
        UltraGridColumn308.Header.VisiblePosition = 320
        UltraGridColumn309.Header.VisiblePosition = 309
        UltraGridColumn310.Header.VisiblePosition = 311
        UltraGridColumn311.Header.VisiblePosition = 313
        UltraGridColumn312.Header.VisiblePosition = 177
        UltraGridColumn313.Header.VisiblePosition = 180
        UltraGridColumn314.Header.VisiblePosition = 183
        UltraGridColumn315.Header.VisiblePosition = 187
        UltraGridColumn316.Header.VisiblePosition = 191
        UltraGridColumn317.Header.VisiblePosition = 195
        UltraGridColumn318.Header.VisiblePosition = 210
        UltraGridColumn319.Header.VisiblePosition = 275
        UltraGridColumn320.Header.VisiblePosition = 283
        UltraGridColumn321.Header.VisiblePosition = 321
        UltraGridColumn322.Header.VisiblePosition = 279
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
        UltraGridColumn340.Header.VisiblePosition = 9
        UltraGridColumn341.Header.VisiblePosition = 8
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
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.ResultsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand12)
        Me.ResultsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ResultsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.ResultsGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ResultsGrid.Location = New System.Drawing.Point(12, 131)
        Me.ResultsGrid.Name = "ug_articulos"
        Me.ResultsGrid.Size = New System.Drawing.Size(945, 435)
        Me.ResultsGrid.TabIndex = 0
        '
        'ItemsBindingSource
        '
        Me.ItemsBindingSource.DataMember = "Articulos"
        Me.ItemsBindingSource.DataSource = Me.DsArticulos
        '
        'DsArticulos
        '
        Me.DsArticulos.DataSetName = "DsArticulos"
        Me.DsArticulos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OptionsGroup
        '
        Me.OptionsGroup.BackColor = System.Drawing.Color.Transparent
        Me.OptionsGroup.Controls.Add(Me.OptionEditorTwo)
        Me.OptionsGroup.Controls.Add(Me.OptionEditorThree)
        Me.OptionsGroup.Controls.Add(Me.HiddenLabel)
        Me.OptionsGroup.Controls.Add(Me.OptionEditor)
        Me.OptionsGroup.Location = New System.Drawing.Point(12, 5)
        Me.OptionsGroup.Name = "gp_ofertas"
        Me.OptionsGroup.Size = New System.Drawing.Size(945, 120)
        Me.OptionsGroup.TabIndex = 84
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "Parámetros de Ofertas"
        '
        'OptionEditorTwo
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 8.0!
        Me.OptionEditorTwo.Appearance = Appearance9
        Me.OptionEditorTwo.BackColor = System.Drawing.Color.Transparent
        Me.OptionEditorTwo.BloquearEdicion = False
        Me.OptionEditorTwo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OptionEditorTwo.CheckedIndex = 0
        Me.OptionEditorTwo.ItemAppearance = Appearance29
        ValueListItem5.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem5.DisplayText = "Sin cambio de tipo de oferta"
        ValueListItem6.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem6.DisplayText = "Cargar TODOS los artículos para cambio de oferta"
        ValueListItem7.DataValue = New Decimal(New Integer() {2, 0, 0, 0})
        ValueListItem7.DisplayText = "Cargar artículos de Oferta anterior para cambio de oferta"
        Me.OptionEditorTwo.Items.Add(ValueListItem5)
        Me.OptionEditorTwo.Items.Add(ValueListItem6)
        Me.OptionEditorTwo.Items.Add(ValueListItem7)
        Me.OptionEditorTwo.ItemSpacingVertical = 1
        Me.OptionEditorTwo.Location = New System.Drawing.Point(351, 36)
        Me.OptionEditorTwo.Name = "opt_opciones"
        Me.OptionEditorTwo.Size = New System.Drawing.Size(361, 63)
        Me.OptionEditorTwo.TabIndex = 24
        Me.OptionEditorTwo.Text = "Sin cambio de tipo de oferta"
        '
        'OptionEditorThree
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 8.0!
        Me.OptionEditorThree.Appearance = Appearance10
        Me.OptionEditorThree.BackColor = System.Drawing.Color.Transparent
        Me.OptionEditorThree.BloquearEdicion = False
        Me.OptionEditorThree.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OptionEditorThree.CheckedIndex = 0
        Me.OptionEditorThree.ItemAppearance = Appearance11
        ValueListItem8.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem8.DisplayText = "Sin Oferta"
        ValueListItem9.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem9.DisplayText = "Oferta de Precio o Descuento"
        ValueListItem10.DataValue = New Decimal(New Integer() {2, 0, 0, 0})
        ValueListItem10.DisplayText = "Oferta de Regalo"
        ValueListItem11.DataValue = New Decimal(New Integer() {3, 0, 0, 0})
        ValueListItem11.DisplayText = "Oferta de Segundas Unidades"
        ValueListItem12.DataValue = New Decimal(New Integer() {4, 0, 0, 0})
        ValueListItem12.DisplayText = "Oferta de Conjunto"
        ValueListItem13.DataValue = 5
        ValueListItem13.DisplayText = "Oferta Precio por Cantidad"
        Me.OptionEditorThree.Items.Add(ValueListItem8)
        Me.OptionEditorThree.Items.Add(ValueListItem9)
        Me.OptionEditorThree.Items.Add(ValueListItem10)
        Me.OptionEditorThree.Items.Add(ValueListItem11)
        Me.OptionEditorThree.Items.Add(ValueListItem12)
        Me.OptionEditorThree.Items.Add(ValueListItem13)
        Me.OptionEditorThree.ItemSpacingVertical = 1
        Me.OptionEditorThree.Location = New System.Drawing.Point(726, 18)
        Me.OptionEditorThree.Name = "opt_oferta_fin"
        Me.OptionEditorThree.Size = New System.Drawing.Size(208, 93)
        Me.OptionEditorThree.TabIndex = 23
        Me.OptionEditorThree.Text = "Sin Oferta"
        '
        'HiddenLabel
        '
        Me.HiddenLabel.AutoSize = True
        Me.HiddenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiddenLabel.Location = New System.Drawing.Point(19, 36)
        Me.HiddenLabel.Name = "Tipo_Oferta_ActivaLabel"
        Me.HiddenLabel.Size = New System.Drawing.Size(87, 15)
        Me.HiddenLabel.TabIndex = 18
        Me.HiddenLabel.Text = "Tipo de Oferta"
        '
        'OptionEditor
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 8.0!
        Me.OptionEditor.Appearance = Appearance12
        Me.OptionEditor.BackColor = System.Drawing.Color.Transparent
        Me.OptionEditor.BloquearEdicion = False
        Me.OptionEditor.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OptionEditor.CheckedIndex = 1
        Me.OptionEditor.ItemAppearance = Appearance30
        ValueListItem14.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem14.DisplayText = "Sin Oferta"
        ValueListItem15.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem15.DisplayText = "Oferta de Precio o Descuento"
        ValueListItem16.DataValue = New Decimal(New Integer() {2, 0, 0, 0})
        ValueListItem16.DisplayText = "Oferta de Regalo"
        ValueListItem17.DataValue = New Decimal(New Integer() {3, 0, 0, 0})
        ValueListItem17.DisplayText = "Oferta de Segundas Unidades"
        ValueListItem18.DataValue = New Decimal(New Integer() {4, 0, 0, 0})
        ValueListItem18.DisplayText = "Oferta de Conjunto"
        ValueListItem19.DataValue = 5
        ValueListItem19.DisplayText = "Oferta Precio por Cantidad"
        Me.OptionEditor.Items.Add(ValueListItem14)
        Me.OptionEditor.Items.Add(ValueListItem15)
        Me.OptionEditor.Items.Add(ValueListItem16)
        Me.OptionEditor.Items.Add(ValueListItem17)
        Me.OptionEditor.Items.Add(ValueListItem18)
        Me.OptionEditor.Items.Add(ValueListItem19)
        Me.OptionEditor.ItemSpacingVertical = 1
        Me.OptionEditor.Location = New System.Drawing.Point(115, 18)
        Me.OptionEditor.Name = "opt_oferta_ini"
        Me.OptionEditor.Size = New System.Drawing.Size(208, 93)
        Me.OptionEditor.TabIndex = 19
        Me.OptionEditor.Text = "Oferta de Precio o Descuento"
        '
        'ItemsGroup
        '
        Me.ItemsGroup.BackColor = System.Drawing.Color.Transparent
        Me.ItemsGroup.Controls.Add(Me.NumericEditorThree)
        Me.ItemsGroup.Controls.Add(Me.NumericEditorFour)
        Me.ItemsGroup.Controls.Add(Me.NumericEditorFive)
        Me.ItemsGroup.Controls.Add(Me.NumericEditorSix)
        Me.ItemsGroup.Controls.Add(Me.NumericEditorSeven)
        Me.ItemsGroup.Controls.Add(Me.NumericEditorEight)
        Me.ItemsGroup.Controls.Add(Me.NumericEditorOne)
        Me.ItemsGroup.Controls.Add(Me.NumericEditorTwo)
        Me.ItemsGroup.Controls.Add(Me.EnableCheck)
        Me.ItemsGroup.Controls.Add(Me.DisableCheck)
        Me.ItemsGroup.Controls.Add(Me.HideCheck)
        Me.ItemsGroup.Controls.Add(Me.ButtonThirteen)
        Me.ItemsGroup.Controls.Add(Me.ButtonFourteen)
        Me.ItemsGroup.Controls.Add(Me.ButtonFive)
        Me.ItemsGroup.Controls.Add(Me.ButtonSix)
        Me.ItemsGroup.Controls.Add(Me.Label7)
        Me.ItemsGroup.Controls.Add(Me.Label8)
        Me.ItemsGroup.Controls.Add(Me.ButtonSeven)
        Me.ItemsGroup.Controls.Add(Me.ButtonEight)
        Me.ItemsGroup.Controls.Add(Me.Label5)
        Me.ItemsGroup.Controls.Add(Me.Label6)
        Me.ItemsGroup.Controls.Add(Me.ButtonNine)
        Me.ItemsGroup.Controls.Add(Me.ButtonTen)
        Me.ItemsGroup.Controls.Add(Me.Label2)
        Me.ItemsGroup.Controls.Add(Me.Label3)
        Me.ItemsGroup.Controls.Add(Me.ButtonEleven)
        Me.ItemsGroup.Controls.Add(Me.ButtonTwelve)
        Me.ItemsGroup.Controls.Add(Me.Label4)
        Me.ItemsGroup.Controls.Add(Me.CaptionLabel)
        Me.ItemsGroup.Location = New System.Drawing.Point(12, 3)
        Me.ItemsGroup.Name = "gp_seleccion"
        Me.ItemsGroup.Size = New System.Drawing.Size(945, 122)
        Me.ItemsGroup.TabIndex = 1
        Me.ItemsGroup.TabStop = False
        Me.ItemsGroup.Text = "Parámetros de Selección"
        '
        'NumericEditorThree
        '
        Me.NumericEditorThree.Location = New System.Drawing.Point(103, 52)
        Me.NumericEditorThree.MaskInput = "nnnnnnnnnnnnn"
        Me.NumericEditorThree.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.NumericEditorThree.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericEditorThree.Name = "artfinal"
        Me.NumericEditorThree.Size = New System.Drawing.Size(106, 22)
        Me.NumericEditorThree.TabIndex = 3
        Me.NumericEditorThree.Value = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        '
        'NumericEditorFour
        '
        Me.NumericEditorFour.Location = New System.Drawing.Point(364, 16)
        Me.NumericEditorFour.MaskInput = "nnn"
        Me.NumericEditorFour.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericEditorFour.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericEditorFour.Name = "faminicial"
        Me.NumericEditorFour.Size = New System.Drawing.Size(49, 22)
        Me.NumericEditorFour.TabIndex = 5
        Me.NumericEditorFour.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'NumericEditorFive
        '
        Me.NumericEditorFive.Location = New System.Drawing.Point(364, 55)
        Me.NumericEditorFive.MaskInput = "nnn"
        Me.NumericEditorFive.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericEditorFive.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericEditorFive.Name = "famfinal"
        Me.NumericEditorFive.Size = New System.Drawing.Size(49, 22)
        Me.NumericEditorFive.TabIndex = 7
        Me.NumericEditorFive.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'NumericEditorSix
        '
        Me.NumericEditorSix.Location = New System.Drawing.Point(593, 16)
        Me.NumericEditorSix.MaskInput = "nnn"
        Me.NumericEditorSix.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericEditorSix.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericEditorSix.Name = "subfaminicial"
        Me.NumericEditorSix.Size = New System.Drawing.Size(48, 22)
        Me.NumericEditorSix.TabIndex = 9
        Me.NumericEditorSix.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'NumericEditorSeven
        '
        Me.NumericEditorSeven.Location = New System.Drawing.Point(593, 55)
        Me.NumericEditorSeven.MaskInput = "nnn"
        Me.NumericEditorSeven.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericEditorSeven.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericEditorSeven.Name = "subfamfinal"
        Me.NumericEditorSeven.Size = New System.Drawing.Size(48, 22)
        Me.NumericEditorSeven.TabIndex = 11
        Me.NumericEditorSeven.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'NumericEditorEight
        '
        Me.NumericEditorEight.Location = New System.Drawing.Point(826, 16)
        Me.NumericEditorEight.MaskInput = "nnn"
        Me.NumericEditorEight.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericEditorEight.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericEditorEight.Name = "depinicial"
        Me.NumericEditorEight.Size = New System.Drawing.Size(63, 22)
        Me.NumericEditorEight.TabIndex = 13
        Me.NumericEditorEight.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'NumericEditorOne
        '
        Me.NumericEditorOne.Location = New System.Drawing.Point(826, 55)
        Me.NumericEditorOne.MaskInput = "nnn"
        Me.NumericEditorOne.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericEditorOne.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericEditorOne.Name = "depfinal"
        Me.NumericEditorOne.Size = New System.Drawing.Size(63, 22)
        Me.NumericEditorOne.TabIndex = 15
        Me.NumericEditorOne.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'NumericEditorTwo
        '
        Me.NumericEditorTwo.Location = New System.Drawing.Point(103, 18)
        Me.NumericEditorTwo.MaskInput = "nnnnnnnnnnnnn"
        Me.NumericEditorTwo.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.NumericEditorTwo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericEditorTwo.Name = "artinicial"
        Me.NumericEditorTwo.Size = New System.Drawing.Size(106, 22)
        Me.NumericEditorTwo.TabIndex = 1
        Me.NumericEditorTwo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'EnableCheck
        '
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.EnableCheck.Appearance = Appearance13
        Me.EnableCheck.Location = New System.Drawing.Point(13, 93)
        Me.EnableCheck.Name = "uchk_tottot"
        Me.EnableCheck.Size = New System.Drawing.Size(155, 20)
        Me.EnableCheck.TabIndex = 17
        Me.EnableCheck.Text = "Todos los Campos"
        '
        'DisableCheck
        '
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.DisableCheck.Appearance = Appearance14
        Me.DisableCheck.Location = New System.Drawing.Point(183, 93)
        Me.DisableCheck.Name = "uchk_solopvp"
        Me.DisableCheck.Size = New System.Drawing.Size(155, 20)
        Me.DisableCheck.TabIndex = 18
        Me.DisableCheck.Text = "Sólo Precios Venta"
        '
        'HideCheck
        '
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.SizeInPoints = 9.0!
        Me.HideCheck.Appearance = Appearance15
        Me.HideCheck.Location = New System.Drawing.Point(344, 93)
        Me.HideCheck.Name = "uchk_soloinv"
        Me.HideCheck.Size = New System.Drawing.Size(309, 20)
        Me.HideCheck.TabIndex = 19
        Me.HideCheck.Text = "Sólo Artículos inventariables"
        '
        'ButtonThirteen
        '
        Me.ButtonThirteen.Appearance = Appearance23
        Me.ButtonThirteen.BackColor = System.Drawing.Color.Transparent
        Me.ButtonThirteen.ConHover = True
        Me.ButtonThirteen.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonThirteen.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonThirteen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonThirteen.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonThirteen.Image = Nothing
        Me.ButtonThirteen.Location = New System.Drawing.Point(844, 91)
        Me.ButtonThirteen.Name = "btn_inicializar"
        Me.ButtonThirteen.PressedAppearance = Appearance23
        Me.ButtonThirteen.Size = New System.Drawing.Size(94, 27)
        Me.ButtonThirteen.TabIndex = 21
        Me.ButtonThirteen.Tag = "2"
        Me.ButtonThirteen.Text = "Inicializar"
        Me.ButtonThirteen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonThirteen.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ButtonFourteen
        '
        Me.ButtonFourteen.Appearance = Appearance16
        Me.ButtonFourteen.BackColor = System.Drawing.Color.Transparent
        Me.ButtonFourteen.ConHover = True
        Me.ButtonFourteen.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonFourteen.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonFourteen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFourteen.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonFourteen.Image = Nothing
        Me.ButtonFourteen.Location = New System.Drawing.Point(726, 91)
        Me.ButtonFourteen.Name = "btn_cargar"
        Me.ButtonFourteen.PressedAppearance = Appearance16
        Me.ButtonFourteen.Size = New System.Drawing.Size(94, 27)
        Me.ButtonFourteen.TabIndex = 20
        Me.ButtonFourteen.Tag = "2"
        Me.ButtonFourteen.Text = "Cargar"
        Me.ButtonFourteen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonFourteen.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ButtonFive
        '
        Me.ButtonFive.Appearance = Appearance19
        Me.ButtonFive.BackColor = System.Drawing.Color.Transparent
        Me.ButtonFive.ConHover = True
        Me.ButtonFive.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonFive.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonFive.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFive.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonFive.Image = Nothing
        Me.ButtonFive.Location = New System.Drawing.Point(896, 55)
        Me.ButtonFive.Name = "buscardep2"
        Me.ButtonFive.PressedAppearance = Appearance19
        Me.ButtonFive.Size = New System.Drawing.Size(45, 23)
        Me.ButtonFive.TabIndex = 16
        Me.ButtonFive.Tag = "2"
        Me.ButtonFive.Text = ". . ."
        Me.ButtonFive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonFive.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ButtonSix
        '
        Me.ButtonSix.Appearance = Appearance21
        Me.ButtonSix.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSix.ConHover = True
        Me.ButtonSix.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSix.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonSix.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSix.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonSix.Image = Nothing
        Me.ButtonSix.Location = New System.Drawing.Point(896, 16)
        Me.ButtonSix.Name = "buscardep1"
        Me.ButtonSix.PressedAppearance = Appearance21
        Me.ButtonSix.Size = New System.Drawing.Size(45, 23)
        Me.ButtonSix.TabIndex = 14
        Me.ButtonSix.Tag = "1"
        Me.ButtonSix.Text = ". . ."
        Me.ButtonSix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSix.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(695, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 23)
        Me.Label7.TabIndex = 82
        Me.Label7.Text = "Departamento Inicial"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(695, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 23)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "Departamento Final"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonSeven
        '
        Me.ButtonSeven.Appearance = Appearance22
        Me.ButtonSeven.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSeven.ConHover = True
        Me.ButtonSeven.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSeven.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonSeven.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSeven.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonSeven.Image = Nothing
        Me.ButtonSeven.Location = New System.Drawing.Point(647, 55)
        Me.ButtonSeven.Name = "buscarsub2"
        Me.ButtonSeven.PressedAppearance = Appearance22
        Me.ButtonSeven.Size = New System.Drawing.Size(45, 23)
        Me.ButtonSeven.TabIndex = 12
        Me.ButtonSeven.Tag = "2"
        Me.ButtonSeven.Text = ". . ."
        Me.ButtonSeven.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSeven.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ButtonEight
        '
        Me.ButtonEight.Appearance = Appearance24
        Me.ButtonEight.BackColor = System.Drawing.Color.Transparent
        Me.ButtonEight.ConHover = True
        Me.ButtonEight.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonEight.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonEight.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEight.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonEight.Image = Nothing
        Me.ButtonEight.Location = New System.Drawing.Point(647, 16)
        Me.ButtonEight.Name = "buscarsub1"
        Me.ButtonEight.PressedAppearance = Appearance24
        Me.ButtonEight.Size = New System.Drawing.Size(45, 23)
        Me.ButtonEight.TabIndex = 10
        Me.ButtonEight.Tag = "1"
        Me.ButtonEight.Text = ". . ."
        Me.ButtonEight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonEight.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(465, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 23)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "Subfamilia Inicial"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(465, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(122, 23)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Subfamilia Final"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonNine
        '
        Me.ButtonNine.Appearance = Appearance25
        Me.ButtonNine.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNine.ConHover = True
        Me.ButtonNine.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNine.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonNine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNine.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonNine.Image = Nothing
        Me.ButtonNine.Location = New System.Drawing.Point(419, 53)
        Me.ButtonNine.Name = "buscarfam2"
        Me.ButtonNine.PressedAppearance = Appearance25
        Me.ButtonNine.Size = New System.Drawing.Size(45, 23)
        Me.ButtonNine.TabIndex = 8
        Me.ButtonNine.Tag = "2"
        Me.ButtonNine.Text = ". . ."
        Me.ButtonNine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonNine.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ButtonTen
        '
        Me.ButtonTen.Appearance = Appearance8
        Me.ButtonTen.BackColor = System.Drawing.Color.Transparent
        Me.ButtonTen.ConHover = True
        Me.ButtonTen.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonTen.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonTen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTen.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonTen.Image = Nothing
        Me.ButtonTen.Location = New System.Drawing.Point(419, 16)
        Me.ButtonTen.Name = "buscarfam1"
        Me.ButtonTen.PressedAppearance = Appearance8
        Me.ButtonTen.Size = New System.Drawing.Size(45, 23)
        Me.ButtonTen.TabIndex = 6
        Me.ButtonTen.Tag = "1"
        Me.ButtonTen.Text = ". . ."
        Me.ButtonTen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonTen.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(263, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 23)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "Familia Inicial"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(263, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 23)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Familia Final"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonEleven
        '
        Me.ButtonEleven.Appearance = Appearance26
        Me.ButtonEleven.BackColor = System.Drawing.Color.Transparent
        Me.ButtonEleven.ConHover = True
        Me.ButtonEleven.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonEleven.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonEleven.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEleven.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonEleven.Image = Nothing
        Me.ButtonEleven.Location = New System.Drawing.Point(215, 53)
        Me.ButtonEleven.Name = "Buscarart2"
        Me.ButtonEleven.PressedAppearance = Appearance26
        Me.ButtonEleven.Size = New System.Drawing.Size(45, 23)
        Me.ButtonEleven.TabIndex = 4
        Me.ButtonEleven.Tag = "2"
        Me.ButtonEleven.Text = ". . ."
        Me.ButtonEleven.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonEleven.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ButtonTwelve
        '
        Me.ButtonTwelve.Appearance = Appearance27
        Me.ButtonTwelve.BackColor = System.Drawing.Color.Transparent
        Me.ButtonTwelve.ConHover = True
        Me.ButtonTwelve.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonTwelve.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonTwelve.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTwelve.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonTwelve.Image = Nothing
        Me.ButtonTwelve.Location = New System.Drawing.Point(215, 16)
        Me.ButtonTwelve.Name = "buscarart1"
        Me.ButtonTwelve.PressedAppearance = Appearance27
        Me.ButtonTwelve.Size = New System.Drawing.Size(45, 23)
        Me.ButtonTwelve.TabIndex = 2
        Me.ButtonTwelve.Tag = "1"
        Me.ButtonTwelve.Text = ". . ."
        Me.ButtonTwelve.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonTwelve.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 23)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Artículo Inicial"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CaptionLabel
        '
        Me.CaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(6, 51)
        Me.CaptionLabel.Name = "LblTerminal"
        Me.CaptionLabel.Size = New System.Drawing.Size(94, 23)
        Me.CaptionLabel.TabIndex = 60
        Me.CaptionLabel.Text = "Artículo Final"
        Me.CaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.FirstCheckList)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(968, 640)
        '
        'FirstCheckList
        '
        Me.FirstCheckList.BackColor = System.Drawing.Color.White
        Me.FirstCheckList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FirstCheckList.CheckOnClick = True
        Me.FirstCheckList.ColumnWidth = 300
        Me.FirstCheckList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstCheckList.FormattingEnabled = True
        Me.FirstCheckList.Location = New System.Drawing.Point(18, 34)
        Me.FirstCheckList.MultiColumn = True
        Me.FirstCheckList.Name = "chk_paramgen"
        Me.FirstCheckList.Size = New System.Drawing.Size(933, 560)
        Me.FirstCheckList.TabIndex = 79
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ButtonTwenty)
        Me.GroupBox2.Controls.Add(Me.ButtonTwo)
        Me.GroupBox2.Controls.Add(Me.ButtonOne)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(945, 621)
        Me.GroupBox2.TabIndex = 81
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Selección de Columnas"
        '
        'ButtonTwenty
        '
        Me.ButtonTwenty.Appearance = Appearance28
        Me.ButtonTwenty.BackColor = System.Drawing.Color.Transparent
        Me.ButtonTwenty.ConHover = True
        Me.ButtonTwenty.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonTwenty.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonTwenty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTwenty.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonTwenty.Image = Nothing
        Me.ButtonTwenty.Location = New System.Drawing.Point(724, 581)
        Me.ButtonTwenty.Name = "btn_cargar_gen"
        Me.ButtonTwenty.PressedAppearance = Appearance28
        Me.ButtonTwenty.Size = New System.Drawing.Size(94, 34)
        Me.ButtonTwenty.TabIndex = 81
        Me.ButtonTwenty.Tag = "2"
        Me.ButtonTwenty.Text = "Cargar"
        Me.ButtonTwenty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonTwenty.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ButtonTwo
        '
        Me.ButtonTwo.Appearance = Appearance31
        Me.ButtonTwo.BackColor = System.Drawing.Color.Transparent
        Me.ButtonTwo.ConHover = True
        Me.ButtonTwo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonTwo.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTwo.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonTwo.Image = Nothing
        Me.ButtonTwo.Location = New System.Drawing.Point(843, 581)
        Me.ButtonTwo.Name = "btn_todo_gen"
        Me.ButtonTwo.PressedAppearance = Appearance31
        Me.ButtonTwo.Size = New System.Drawing.Size(45, 34)
        Me.ButtonTwo.TabIndex = 8
        Me.ButtonTwo.Text = "T"
        Me.ButtonTwo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonTwo.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ButtonOne
        '
        Me.ButtonOne.Appearance = Appearance32
        Me.ButtonOne.BackColor = System.Drawing.Color.Transparent
        Me.ButtonOne.ConHover = True
        Me.ButtonOne.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonOne.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonOne.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOne.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonOne.Image = Nothing
        Me.ButtonOne.Location = New System.Drawing.Point(894, 581)
        Me.ButtonOne.Name = "btn_ningun_gen"
        Me.ButtonOne.PressedAppearance = Appearance32
        Me.ButtonOne.Size = New System.Drawing.Size(45, 34)
        Me.ButtonOne.TabIndex = 80
        Me.ButtonOne.Text = "N"
        Me.ButtonOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonOne.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'FirstTabPage
        '
        Me.FirstTabPage.Controls.Add(Me.GroupBox3)
        Me.FirstTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.FirstTabPage.Name = "UltraTabPageControl3"
        Me.FirstTabPage.Size = New System.Drawing.Size(968, 640)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.ButtonTwentyOne)
        Me.GroupBox3.Controls.Add(Me.SecondCheckList)
        Me.GroupBox3.Controls.Add(Me.ButtonFour)
        Me.GroupBox3.Controls.Add(Me.ButtonThree)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(945, 620)
        Me.GroupBox3.TabIndex = 109
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Selección de Columnas"
        '
        'ButtonTwentyOne
        '
        Me.ButtonTwentyOne.Appearance = Appearance33
        Me.ButtonTwentyOne.BackColor = System.Drawing.Color.Transparent
        Me.ButtonTwentyOne.ConHover = True
        Me.ButtonTwentyOne.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonTwentyOne.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonTwentyOne.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTwentyOne.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonTwentyOne.Image = Nothing
        Me.ButtonTwentyOne.Location = New System.Drawing.Point(723, 580)
        Me.ButtonTwentyOne.Name = "btn_cargar_precios"
        Me.ButtonTwentyOne.PressedAppearance = Appearance33
        Me.ButtonTwentyOne.Size = New System.Drawing.Size(94, 34)
        Me.ButtonTwentyOne.TabIndex = 109
        Me.ButtonTwentyOne.Tag = "2"
        Me.ButtonTwentyOne.Text = "Cargar"
        Me.ButtonTwentyOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonTwentyOne.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'SecondCheckList
        '
        Me.SecondCheckList.BackColor = System.Drawing.Color.White
        Me.SecondCheckList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SecondCheckList.CheckOnClick = True
        Me.SecondCheckList.ColumnWidth = 300
        Me.SecondCheckList.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondCheckList.FormattingEnabled = True
        Me.SecondCheckList.Location = New System.Drawing.Point(6, 19)
        Me.SecondCheckList.MultiColumn = True
        Me.SecondCheckList.Name = "chk_precios"
        Me.SecondCheckList.Size = New System.Drawing.Size(617, 561)
        Me.SecondCheckList.TabIndex = 106
        '
        'ButtonFour
        '
        Me.ButtonFour.Appearance = Appearance34
        Me.ButtonFour.BackColor = System.Drawing.Color.Transparent
        Me.ButtonFour.ConHover = True
        Me.ButtonFour.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonFour.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonFour.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFour.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonFour.Image = Nothing
        Me.ButtonFour.Location = New System.Drawing.Point(843, 580)
        Me.ButtonFour.Name = "btn_todo_precios"
        Me.ButtonFour.PressedAppearance = Appearance34
        Me.ButtonFour.Size = New System.Drawing.Size(45, 34)
        Me.ButtonFour.TabIndex = 107
        Me.ButtonFour.Text = "T"
        Me.ButtonFour.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonFour.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ButtonThree
        '
        Me.ButtonThree.Appearance = Appearance35
        Me.ButtonThree.BackColor = System.Drawing.Color.Transparent
        Me.ButtonThree.ConHover = True
        Me.ButtonThree.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonThree.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.ButtonThree.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonThree.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ButtonThree.Image = Nothing
        Me.ButtonThree.Location = New System.Drawing.Point(894, 580)
        Me.ButtonThree.Name = "btn_ningun_precios"
        Me.ButtonThree.PressedAppearance = Appearance35
        Me.ButtonThree.Size = New System.Drawing.Size(45, 34)
        Me.ButtonThree.TabIndex = 108
        Me.ButtonThree.Text = "N"
        Me.ButtonThree.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonThree.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Controls.Add(Me.FirstTabPage)
        Me.MainTabs.Controls.Add(Me.SecondTabPage)
        Me.MainTabs.Location = New System.Drawing.Point(6, 6)
        Me.MainTabs.Name = "ut_com"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(972, 666)
        Me.MainTabs.TabIndex = 67
        UltraTab1.TabPage = Me.SecondTabPage
        UltraTab1.Text = "Modificación Masiva"
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Parámetros Generales"
        UltraTab3.TabPage = Me.FirstTabPage
        UltraTab3.Text = "Precios"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(968, 640)
        '
        'ArticleForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(984, 679)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormModMasiva"
        Me.ShowInTaskbar = False
        Me.Text = "MODIFICACIÓN MASIVA DE ARTÍCULOS"
        Me.PanelPpal.ResumeLayout(False)
        Me.SecondTabPage.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.OptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        CType(Me.OptionEditorTwo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionEditorThree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemsGroup.ResumeLayout(False)
        Me.ItemsGroup.PerformLayout()
        CType(Me.NumericEditorThree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEditorFour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEditorFive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEditorSix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEditorSeven, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEditorEight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEditorOne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEditorTwo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.FirstTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
