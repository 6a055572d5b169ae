<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PriceWeightConfirmForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Comandas_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Sin_Dto_Linea")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Pct")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2_Pct")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Importe")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2_Importe")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_De_Pct")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento_Principal")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Modificada")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Display")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_IVA")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Invitacion")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Apertura_Auto")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Pax_Auto")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Personal")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Regalo")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Feliz")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Manual")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Manual")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dos_Por_Uno")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrada")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("No_Imprimir_Ticket_Si_Valor_Cero")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Modificable")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Confir_Peso_Importe")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("No_Avisar_Si_Precio_O_Unid_Cero")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Teorico_Venta")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Sin_Invita")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento_Sin_Invita")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Pct_Sin_Invita")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Importe_Sin_Invita")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Aux_Combinado")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Base")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Auxiliar")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento_Aux_Combinado")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento_Principal_Aux_Combinado")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Teor_Base_Comb")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Teor_Aux_Comb")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC_Base_Combinado")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC_Base_Combinado")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC_Aux_Combinado")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC_Aux_Combinado")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Proporcion")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Venta1")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Venta2")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Venta3")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Agrupacion_General")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Aux")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_Impresion")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Desglose")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Desglose")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Desglose_Mitad2")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Mitad2")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mitad_Base_Comun")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_PLU")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Por_x_Importe")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Regalar_x_Puntos")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Puntos_Linea")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Regalo")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Regalo_Suplemento")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Puntos_Regalo")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Listada_Slip")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Creada_Handy")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VieneDeLaDivision")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VieneDeLaSeparacion")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Rectificada")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Vip")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Oferta")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Oferta_Tda")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Oferta_Tda_Aplicada")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Articulo_Oferta_Tda")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descrip_Oferta_Tda")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Sin_Oferta_Tda")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Pct_Sin_Oferta_Tda")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Importe_Sin_Oferta_Tda")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_De_Pct_Sin_Oferta_Tda")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Oferta")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Encargo")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_De_Peso")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tara")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tara_Predefinida")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RelacionesPublicas")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Consumicion")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio_Cons")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Consumicion")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Guardarropa")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Percha")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Bono")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Bono")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Elemento_Bono")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Producto_Servicio")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Recarga")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recarga_HistTerm")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recarga_HistNum")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyC")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD1")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCNombre_D1")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCDescripcion_D1")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD2")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCNombre_D2")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCDescripcion_D2")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD3")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCNombre_D3")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCDescripcion_D3")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Rebajas")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Activa")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Balanza_Fichero")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Obligatoriedad_Menu")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Transaccion_Balanza")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Descuento")
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal_Destino_Separacion")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo_Invitacion")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Proporcion")
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TextoOfertaEnDescripcion")
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Vending")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Jalsavelnda")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peso_Aproximado")
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Weblink")
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Submesa")
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EmpleadoQueEfectuaLaInvitacion")
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LinMenuSupSeparadosAuto")
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_Comentarios_Comandas_Lineas")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_Fastfood_Comandas_Lineas")
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_LotesNSerie_Comandas_Lineas")
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_Menus_Comandas_Lineas")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_Packs_Comandas_Lineas")
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_Suplementos_Comandas_Lineas")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_Tratamientos_Comandas_Lineas")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Comentarios_Comandas_Lineas", 0)
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Desglose")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Desglose")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Fastfood_Comandas_Lineas", 0)
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mitad")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_fijo")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_LotesNSerie_Comandas_Lineas", 0)
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Menus_Comandas_Lineas", 0)
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IndexGrupo")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Aux")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_Impresion")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Packs_Comandas_Lineas", 0)
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Grupo")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SumarPrecio")
        Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
        Dim UltraGridColumn230 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridColumn231 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn232 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Suplementos_Comandas_Lineas", 0)
        Dim UltraGridColumn233 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn234 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn235 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn236 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn237 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn238 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Desglose")
        Dim UltraGridColumn239 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Desglose")
        Dim UltraGridColumn240 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn241 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn242 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn243 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn244 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn245 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn246 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento")
        Dim UltraGridColumn247 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento_Principal")
        Dim UltraGridColumn248 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Modificada")
        Dim UltraGridColumn249 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
        Dim UltraGridColumn250 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Display")
        Dim UltraGridColumn251 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridColumn252 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_IVA")
        Dim UltraGridColumn253 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA")
        Dim UltraGridColumn254 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Invitacion")
        Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Personal")
        Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Regalo")
        Dim UltraGridColumn257 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Teorico_Venta")
        Dim UltraGridColumn258 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Sin_Invita")
        Dim UltraGridColumn259 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
        Dim UltraGridColumn260 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
        Dim UltraGridColumn261 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn262 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Proporcion")
        Dim UltraGridColumn263 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion")
        Dim UltraGridColumn264 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Aux")
        Dim UltraGridColumn265 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_Impresion")
        Dim UltraGridColumn266 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn267 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento_De_Menu")
        Dim UltraGridColumn268 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Regalo")
        Dim UltraGridColumn269 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Vip")
        Dim UltraGridColumn270 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn271 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Proporcion")
        Dim UltraGridColumn272 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn273 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Tratamientos_Comandas_Lineas", 0)
        Dim UltraGridColumn274 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn275 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn276 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn277 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn278 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn279 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn280 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn281 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn282 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn283 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn284 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn285 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn286 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn287 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.GridPanel = New System.Windows.Forms.Panel
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco
        Me.TotalPanel = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.TotalValueLabel = New CapaUtil.TellaNoLabelFormat
        Me.TipPanel = New System.Windows.Forms.Panel
        Me.TipLabel = New System.Windows.Forms.Label
        Me.TipValueLabel = New CapaUtil.TellaNoLabelFormat
        Me.DiscountPanel = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.DiscountValueLabel = New CapaUtil.TellaNoLabelFormat
        Me.SurchargePanel = New System.Windows.Forms.Panel
        Me.SurchargeLabel = New System.Windows.Forms.Label
        Me.SurchargeValueLabel = New CapaUtil.TellaNoLabelFormat
        Me.LinesGrid = New CapaUtil.TellaNoGrid
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrderDataSet = New CapaDatos.DsComandas
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco
        Me.Calculator = New CapaUtil.zCalculadora
        Me.CalculatorPanel = New System.Windows.Forms.Panel
        Me.PriceButton = New CapaUtil.TellaNoBotonSinFoco
        Me.UnitsButton = New CapaUtil.TellaNoBotonSinFoco
        Me.TablePanel = New System.Windows.Forms.Panel
        Me.RoomTitleLabel = New System.Windows.Forms.Label
        Me.RoomLabel = New System.Windows.Forms.Label
        Me.OrderTypeLabel = New System.Windows.Forms.Label
        Me.TableLabel = New System.Windows.Forms.Label
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        Me.TotalPanel.SuspendLayout()
        Me.TipPanel.SuspendLayout()
        Me.DiscountPanel.SuspendLayout()
        Me.SurchargePanel.SuspendLayout()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CalculatorPanel.SuspendLayout()
        Me.TablePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 377)
        Me.PanelPie.Size = New System.Drawing.Size(652, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TablePanel)
        Me.PanelPpal.Controls.Add(Me.CalculatorPanel)
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(652, 446)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CalculatorPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TablePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.EndButton)
        Me.GridPanel.Controls.Add(Me.DownButton)
        Me.GridPanel.Controls.Add(Me.UpButton)
        Me.GridPanel.Controls.Add(Me.HomeButton)
        Me.GridPanel.Controls.Add(Me.TotalPanel)
        Me.GridPanel.Controls.Add(Me.TipPanel)
        Me.GridPanel.Controls.Add(Me.DiscountPanel)
        Me.GridPanel.Controls.Add(Me.SurchargePanel)
        Me.GridPanel.Controls.Add(Me.LinesGrid)
        Me.GridPanel.Location = New System.Drawing.Point(11, 47)
        Me.GridPanel.Name = "Panel1"
        Me.GridPanel.Size = New System.Drawing.Size(437, 326)
        Me.GridPanel.TabIndex = 35
        '
        'BtnFin
        '
        Appearance1.BackColor = System.Drawing.Color.Yellow
        Appearance1.BackColor2 = System.Drawing.Color.Purple
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance1.ForeColor = System.Drawing.Color.Black
        Me.EndButton.Appearance = Appearance1
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(383, 236)
        Me.EndButton.Name = "BtnFin"
        Me.EndButton.PressedAppearance = Appearance1
        Me.EndButton.Size = New System.Drawing.Size(45, 45)
        Me.EndButton.TabIndex = 80
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'BtnDown
        '
        Appearance2.BackColor = System.Drawing.Color.Yellow
        Appearance2.BackColor2 = System.Drawing.Color.Purple
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.DownButton.Appearance = Appearance2
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(383, 185)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Appearance2
        Me.DownButton.Size = New System.Drawing.Size(45, 45)
        Me.DownButton.TabIndex = 79
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'BtnUp
        '
        Appearance3.BackColor = System.Drawing.Color.Yellow
        Appearance3.BackColor2 = System.Drawing.Color.Purple
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.UpButton.Appearance = Appearance3
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(383, 62)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Appearance3
        Me.UpButton.Size = New System.Drawing.Size(45, 45)
        Me.UpButton.TabIndex = 78
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'BtnInicio
        '
        Appearance4.BackColor = System.Drawing.Color.Yellow
        Appearance4.BackColor2 = System.Drawing.Color.Purple
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.HomeButton.Appearance = Appearance4
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(383, 11)
        Me.HomeButton.Name = "BtnInicio"
        Me.HomeButton.PressedAppearance = Appearance4
        Me.HomeButton.Size = New System.Drawing.Size(45, 45)
        Me.HomeButton.TabIndex = 77
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'PanelLTotal
        '
        Me.TotalPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPanel.Controls.Add(Me.Label8)
        Me.TotalPanel.Controls.Add(Me.TotalValueLabel)
        Me.TotalPanel.ForeColor = System.Drawing.Color.White
        Me.TotalPanel.Location = New System.Drawing.Point(277, 289)
        Me.TotalPanel.Name = "PanelLTotal"
        Me.TotalPanel.Size = New System.Drawing.Size(99, 26)
        Me.TotalPanel.TabIndex = 76
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(1, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 14)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Total"
        '
        'LblTotal
        '
        Me.TotalValueLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalValueLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalValueLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TotalValueLabel.Location = New System.Drawing.Point(38, 5)
        Me.TotalValueLabel.Name = "LblTotal"
        Me.TotalValueLabel.Size = New System.Drawing.Size(59, 15)
        Me.TotalValueLabel.TabIndex = 42
        Me.TotalValueLabel.Text = "888888,88"
        Me.TotalValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalValueLabel.Value = New Decimal(New Integer() {88888888, 0, 0, 131072})
        Me.TotalValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'PanelLPropina
        '
        Me.TipPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TipPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TipPanel.Controls.Add(Me.TipLabel)
        Me.TipPanel.Controls.Add(Me.TipValueLabel)
        Me.TipPanel.Location = New System.Drawing.Point(184, 289)
        Me.TipPanel.Name = "PanelLPropina"
        Me.TipPanel.Size = New System.Drawing.Size(90, 26)
        Me.TipPanel.TabIndex = 75
        '
        'Label5
        '
        Me.TipLabel.AutoSize = True
        Me.TipLabel.BackColor = System.Drawing.Color.Transparent
        Me.TipLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipLabel.ForeColor = System.Drawing.Color.Black
        Me.TipLabel.Location = New System.Drawing.Point(1, 5)
        Me.TipLabel.Name = "Label5"
        Me.TipLabel.Size = New System.Drawing.Size(29, 14)
        Me.TipLabel.TabIndex = 41
        Me.TipLabel.Text = "Prop"
        '
        'LblPropina
        '
        Me.TipValueLabel.BackColor = System.Drawing.Color.Transparent
        Me.TipValueLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipValueLabel.ForeColor = System.Drawing.Color.Black
        Me.TipValueLabel.Location = New System.Drawing.Point(29, 5)
        Me.TipValueLabel.Name = "LblPropina"
        Me.TipValueLabel.Size = New System.Drawing.Size(59, 15)
        Me.TipValueLabel.TabIndex = 42
        Me.TipValueLabel.Text = "888888,88"
        Me.TipValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TipValueLabel.Value = New Decimal(New Integer() {88888888, 0, 0, 131072})
        Me.TipValueLabel.VerCeros = False
        Me.TipValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TipValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'PanelLDescuento
        '
        Me.DiscountPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DiscountPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscountPanel.Controls.Add(Me.Label4)
        Me.DiscountPanel.Controls.Add(Me.DiscountValueLabel)
        Me.DiscountPanel.Location = New System.Drawing.Point(97, 289)
        Me.DiscountPanel.Name = "PanelLDescuento"
        Me.DiscountPanel.Size = New System.Drawing.Size(84, 26)
        Me.DiscountPanel.TabIndex = 74
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(1, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 14)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Dto"
        '
        'LblDescuento
        '
        Me.DiscountValueLabel.BackColor = System.Drawing.Color.Transparent
        Me.DiscountValueLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountValueLabel.ForeColor = System.Drawing.Color.Black
        Me.DiscountValueLabel.Location = New System.Drawing.Point(23, 5)
        Me.DiscountValueLabel.Name = "LblDescuento"
        Me.DiscountValueLabel.Size = New System.Drawing.Size(59, 15)
        Me.DiscountValueLabel.TabIndex = 42
        Me.DiscountValueLabel.Text = "888888,88"
        Me.DiscountValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DiscountValueLabel.Value = New Decimal(New Integer() {88888888, 0, 0, 131072})
        Me.DiscountValueLabel.VerCeros = False
        Me.DiscountValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DiscountValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'PanelLRecargo
        '
        Me.SurchargePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SurchargePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SurchargePanel.Controls.Add(Me.SurchargeLabel)
        Me.SurchargePanel.Controls.Add(Me.SurchargeValueLabel)
        Me.SurchargePanel.Location = New System.Drawing.Point(7, 289)
        Me.SurchargePanel.Name = "PanelLRecargo"
        Me.SurchargePanel.Size = New System.Drawing.Size(87, 26)
        Me.SurchargePanel.TabIndex = 73
        '
        'LabelL4
        '
        Me.SurchargeLabel.AutoSize = True
        Me.SurchargeLabel.BackColor = System.Drawing.Color.Transparent
        Me.SurchargeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurchargeLabel.ForeColor = System.Drawing.Color.Black
        Me.SurchargeLabel.Location = New System.Drawing.Point(1, 5)
        Me.SurchargeLabel.Name = "LabelL4"
        Me.SurchargeLabel.Size = New System.Drawing.Size(26, 14)
        Me.SurchargeLabel.TabIndex = 41
        Me.SurchargeLabel.Text = "Rec"
        '
        'LblRecargo
        '
        Me.SurchargeValueLabel.BackColor = System.Drawing.Color.Transparent
        Me.SurchargeValueLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurchargeValueLabel.ForeColor = System.Drawing.Color.Black
        Me.SurchargeValueLabel.Location = New System.Drawing.Point(26, 5)
        Me.SurchargeValueLabel.Name = "LblRecargo"
        Me.SurchargeValueLabel.Size = New System.Drawing.Size(59, 15)
        Me.SurchargeValueLabel.TabIndex = 42
        Me.SurchargeValueLabel.Text = "888888,88"
        Me.SurchargeValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SurchargeValueLabel.Value = New Decimal(New Integer() {88888888, 0, 0, 131072})
        Me.SurchargeValueLabel.VerCeros = False
        Me.SurchargeValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.SurchargeValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Grid
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = False
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.LinesBindingSource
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
        UltraGridColumn16.Header.VisiblePosition = 16
        UltraGridColumn17.Header.VisiblePosition = 15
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
        UltraGridColumn35.Header.VisiblePosition = 36
        UltraGridColumn36.Header.VisiblePosition = 34
        UltraGridColumn37.Header.VisiblePosition = 35
        UltraGridColumn38.Header.VisiblePosition = 71
        UltraGridColumn39.Header.VisiblePosition = 73
        UltraGridColumn40.Header.VisiblePosition = 37
        UltraGridColumn41.Header.VisiblePosition = 38
        UltraGridColumn42.Header.VisiblePosition = 39
        UltraGridColumn43.Header.VisiblePosition = 40
        UltraGridColumn44.Header.VisiblePosition = 83
        UltraGridColumn45.Header.VisiblePosition = 77
        UltraGridColumn46.Header.VisiblePosition = 79
        UltraGridColumn47.Header.VisiblePosition = 41
        UltraGridColumn48.Header.VisiblePosition = 42
        UltraGridColumn49.Header.VisiblePosition = 43
        UltraGridColumn50.Header.VisiblePosition = 44
        UltraGridColumn51.Header.VisiblePosition = 46
        UltraGridColumn52.Header.VisiblePosition = 48
        UltraGridColumn53.Header.VisiblePosition = 50
        UltraGridColumn54.Header.VisiblePosition = 45
        UltraGridColumn55.Header.VisiblePosition = 47
        UltraGridColumn56.Header.VisiblePosition = 49
        UltraGridColumn57.Header.VisiblePosition = 51
        UltraGridColumn58.Header.VisiblePosition = 52
        UltraGridColumn59.Header.VisiblePosition = 53
        UltraGridColumn60.Header.VisiblePosition = 54
        UltraGridColumn61.Header.VisiblePosition = 55
        UltraGridColumn62.Header.VisiblePosition = 56
        UltraGridColumn63.Header.VisiblePosition = 57
        UltraGridColumn64.Header.VisiblePosition = 58
        UltraGridColumn65.Header.VisiblePosition = 59
        UltraGridColumn66.Header.VisiblePosition = 70
        UltraGridColumn67.Header.VisiblePosition = 60
        UltraGridColumn68.Header.VisiblePosition = 61
        UltraGridColumn69.Header.VisiblePosition = 62
        UltraGridColumn70.Header.VisiblePosition = 63
        UltraGridColumn71.Header.VisiblePosition = 64
        UltraGridColumn72.Header.VisiblePosition = 90
        UltraGridColumn73.Header.VisiblePosition = 91
        UltraGridColumn74.Header.VisiblePosition = 92
        UltraGridColumn75.Header.VisiblePosition = 65
        UltraGridColumn76.Header.VisiblePosition = 78
        UltraGridColumn77.Header.VisiblePosition = 80
        UltraGridColumn78.Header.VisiblePosition = 81
        UltraGridColumn79.Header.VisiblePosition = 66
        UltraGridColumn80.Header.VisiblePosition = 86
        UltraGridColumn81.Header.VisiblePosition = 88
        UltraGridColumn82.Header.VisiblePosition = 69
        UltraGridColumn83.Header.VisiblePosition = 67
        UltraGridColumn84.Header.VisiblePosition = 68
        UltraGridColumn85.Header.VisiblePosition = 74
        UltraGridColumn86.Header.VisiblePosition = 75
        UltraGridColumn87.Header.VisiblePosition = 76
        UltraGridColumn88.Header.VisiblePosition = 84
        UltraGridColumn89.Header.VisiblePosition = 89
        UltraGridColumn90.Header.VisiblePosition = 93
        UltraGridColumn91.Header.VisiblePosition = 94
        UltraGridColumn92.Header.VisiblePosition = 95
        UltraGridColumn93.Header.VisiblePosition = 96
        UltraGridColumn94.Header.VisiblePosition = 97
        UltraGridColumn95.Header.VisiblePosition = 98
        UltraGridColumn96.Header.VisiblePosition = 99
        UltraGridColumn97.Header.VisiblePosition = 100
        UltraGridColumn98.Header.VisiblePosition = 101
        UltraGridColumn99.Header.VisiblePosition = 102
        UltraGridColumn100.Header.VisiblePosition = 103
        UltraGridColumn101.Header.VisiblePosition = 104
        UltraGridColumn102.Header.VisiblePosition = 105
        UltraGridColumn103.Header.VisiblePosition = 106
        UltraGridColumn104.Header.VisiblePosition = 107
        UltraGridColumn105.Header.VisiblePosition = 108
        UltraGridColumn106.Header.VisiblePosition = 109
        UltraGridColumn107.Header.VisiblePosition = 110
        UltraGridColumn108.Header.VisiblePosition = 111
        UltraGridColumn109.Header.VisiblePosition = 112
        UltraGridColumn110.Header.VisiblePosition = 113
        UltraGridColumn111.Header.VisiblePosition = 114
        UltraGridColumn112.Header.VisiblePosition = 115
        UltraGridColumn113.Header.VisiblePosition = 116
        UltraGridColumn114.Header.VisiblePosition = 117
        UltraGridColumn115.Header.VisiblePosition = 118
        UltraGridColumn116.Header.VisiblePosition = 119
        UltraGridColumn117.Header.VisiblePosition = 120
        UltraGridColumn118.Header.VisiblePosition = 121
        UltraGridColumn119.Header.VisiblePosition = 122
        UltraGridColumn120.Header.VisiblePosition = 123
        UltraGridColumn121.Header.VisiblePosition = 124
        UltraGridColumn122.Header.VisiblePosition = 125
        UltraGridColumn123.Header.VisiblePosition = 126
        UltraGridColumn124.Header.VisiblePosition = 127
        UltraGridColumn125.Header.VisiblePosition = 128
        UltraGridColumn126.Header.VisiblePosition = 129
        UltraGridColumn127.Header.VisiblePosition = 130
        UltraGridColumn128.Header.VisiblePosition = 131
        UltraGridColumn129.Header.VisiblePosition = 132
        UltraGridColumn130.Header.VisiblePosition = 133
        UltraGridColumn131.Header.VisiblePosition = 134
        UltraGridColumn132.Header.VisiblePosition = 135
        UltraGridColumn133.Header.VisiblePosition = 136
        UltraGridColumn134.Header.VisiblePosition = 137
        UltraGridColumn135.Header.VisiblePosition = 138
        UltraGridColumn136.Header.VisiblePosition = 139
        UltraGridColumn137.Header.VisiblePosition = 140
        UltraGridColumn138.Header.VisiblePosition = 141
        UltraGridColumn139.Header.VisiblePosition = 142
        UltraGridColumn140.Header.VisiblePosition = 143
        UltraGridColumn141.Header.VisiblePosition = 145
        UltraGridColumn142.Header.VisiblePosition = 147
        UltraGridColumn143.Header.VisiblePosition = 148
        UltraGridColumn144.Header.VisiblePosition = 144
        UltraGridColumn145.Header.VisiblePosition = 146
        UltraGridColumn146.Header.VisiblePosition = 85
        UltraGridColumn147.Header.VisiblePosition = 87
        UltraGridColumn148.Header.VisiblePosition = 149
        UltraGridColumn149.Header.VisiblePosition = 82
        UltraGridColumn150.Header.VisiblePosition = 150
        UltraGridColumn151.Header.VisiblePosition = 72
        UltraGridColumn152.Header.VisiblePosition = 151
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn151, UltraGridColumn152})
        UltraGridColumn153.Header.VisiblePosition = 0
        UltraGridColumn154.Header.VisiblePosition = 1
        UltraGridColumn155.Header.VisiblePosition = 2
        UltraGridColumn156.Header.VisiblePosition = 3
        UltraGridColumn157.Header.VisiblePosition = 4
        UltraGridColumn158.Header.VisiblePosition = 5
        UltraGridColumn159.Header.VisiblePosition = 6
        UltraGridColumn160.Header.VisiblePosition = 7
        UltraGridColumn161.Header.VisiblePosition = 8
        UltraGridColumn162.Header.VisiblePosition = 9
        UltraGridColumn163.Header.VisiblePosition = 10
        UltraGridColumn164.Header.VisiblePosition = 11
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164})
        UltraGridColumn165.Header.VisiblePosition = 0
        UltraGridColumn166.Header.VisiblePosition = 1
        UltraGridColumn167.Header.VisiblePosition = 2
        UltraGridColumn168.Header.VisiblePosition = 3
        UltraGridColumn169.Header.VisiblePosition = 4
        UltraGridColumn170.Header.VisiblePosition = 5
        UltraGridColumn171.Header.VisiblePosition = 6
        UltraGridColumn172.Header.VisiblePosition = 7
        UltraGridColumn173.Header.VisiblePosition = 8
        UltraGridColumn174.Header.VisiblePosition = 9
        UltraGridColumn175.Header.VisiblePosition = 10
        UltraGridColumn176.Header.VisiblePosition = 11
        UltraGridColumn177.Header.VisiblePosition = 12
        UltraGridColumn178.Header.VisiblePosition = 13
        UltraGridColumn179.Header.VisiblePosition = 14
        UltraGridColumn180.Header.VisiblePosition = 15
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn165, UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180})
        UltraGridColumn181.Header.VisiblePosition = 0
        UltraGridColumn182.Header.VisiblePosition = 1
        UltraGridColumn183.Header.VisiblePosition = 2
        UltraGridColumn184.Header.VisiblePosition = 3
        UltraGridColumn185.Header.VisiblePosition = 4
        UltraGridColumn186.Header.VisiblePosition = 5
        UltraGridColumn187.Header.VisiblePosition = 6
        UltraGridColumn188.Header.VisiblePosition = 7
        UltraGridColumn189.Header.VisiblePosition = 8
        UltraGridColumn190.Header.VisiblePosition = 9
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190})
        UltraGridColumn191.Header.VisiblePosition = 0
        UltraGridColumn192.Header.VisiblePosition = 1
        UltraGridColumn193.Header.VisiblePosition = 2
        UltraGridColumn194.Header.VisiblePosition = 3
        UltraGridColumn195.Header.VisiblePosition = 4
        UltraGridColumn196.Header.VisiblePosition = 5
        UltraGridColumn197.Header.VisiblePosition = 6
        UltraGridColumn198.Header.VisiblePosition = 7
        UltraGridColumn199.Header.VisiblePosition = 8
        UltraGridColumn200.Header.VisiblePosition = 9
        UltraGridColumn201.Header.VisiblePosition = 10
        UltraGridColumn202.Header.VisiblePosition = 11
        UltraGridColumn203.Header.VisiblePosition = 12
        UltraGridColumn204.Header.VisiblePosition = 13
        UltraGridColumn205.Header.VisiblePosition = 14
        UltraGridColumn206.Header.VisiblePosition = 15
        UltraGridColumn207.Header.VisiblePosition = 16
        UltraGridColumn208.Header.VisiblePosition = 17
        UltraGridColumn209.Header.VisiblePosition = 18
        UltraGridColumn210.Header.VisiblePosition = 19
        UltraGridColumn211.Header.VisiblePosition = 20
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203, UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210, UltraGridColumn211})
        UltraGridColumn212.Header.VisiblePosition = 0
        UltraGridColumn213.Header.VisiblePosition = 1
        UltraGridColumn214.Header.VisiblePosition = 2
        UltraGridColumn215.Header.VisiblePosition = 3
        UltraGridColumn216.Header.VisiblePosition = 4
        UltraGridColumn217.Header.VisiblePosition = 5
        UltraGridColumn218.Header.VisiblePosition = 6
        UltraGridColumn219.Header.VisiblePosition = 7
        UltraGridColumn220.Header.VisiblePosition = 8
        UltraGridColumn221.Header.VisiblePosition = 9
        UltraGridColumn222.Header.VisiblePosition = 10
        UltraGridColumn223.Header.VisiblePosition = 11
        UltraGridColumn224.Header.VisiblePosition = 12
        UltraGridColumn225.Header.VisiblePosition = 13
        UltraGridColumn226.Header.VisiblePosition = 14
        UltraGridColumn227.Header.VisiblePosition = 15
        UltraGridColumn228.Header.VisiblePosition = 16
        UltraGridColumn229.Header.VisiblePosition = 17
        UltraGridColumn230.Header.VisiblePosition = 18
        UltraGridColumn231.Header.VisiblePosition = 19
        UltraGridColumn232.Header.VisiblePosition = 20
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225, UltraGridColumn226, UltraGridColumn227, UltraGridColumn228, UltraGridColumn229, UltraGridColumn230, UltraGridColumn231, UltraGridColumn232})
        UltraGridColumn233.Header.VisiblePosition = 0
        UltraGridColumn234.Header.VisiblePosition = 1
        UltraGridColumn235.Header.VisiblePosition = 2
        UltraGridColumn236.Header.VisiblePosition = 3
        UltraGridColumn237.Header.VisiblePosition = 4
        UltraGridColumn238.Header.VisiblePosition = 5
        UltraGridColumn239.Header.VisiblePosition = 30
        UltraGridColumn240.Header.VisiblePosition = 6
        UltraGridColumn241.Header.VisiblePosition = 7
        UltraGridColumn242.Header.VisiblePosition = 8
        UltraGridColumn243.Header.VisiblePosition = 9
        UltraGridColumn244.Header.VisiblePosition = 10
        UltraGridColumn245.Header.VisiblePosition = 11
        UltraGridColumn246.Header.VisiblePosition = 12
        UltraGridColumn247.Header.VisiblePosition = 13
        UltraGridColumn248.Header.VisiblePosition = 14
        UltraGridColumn249.Header.VisiblePosition = 15
        UltraGridColumn250.Header.VisiblePosition = 16
        UltraGridColumn251.Header.VisiblePosition = 17
        UltraGridColumn252.Header.VisiblePosition = 18
        UltraGridColumn253.Header.VisiblePosition = 19
        UltraGridColumn254.Header.VisiblePosition = 32
        UltraGridColumn255.Header.VisiblePosition = 35
        UltraGridColumn256.Header.VisiblePosition = 34
        UltraGridColumn257.Header.VisiblePosition = 20
        UltraGridColumn258.Header.VisiblePosition = 31
        UltraGridColumn259.Header.VisiblePosition = 21
        UltraGridColumn260.Header.VisiblePosition = 22
        UltraGridColumn261.Header.VisiblePosition = 23
        UltraGridColumn262.Header.VisiblePosition = 24
        UltraGridColumn263.Header.VisiblePosition = 25
        UltraGridColumn264.Header.VisiblePosition = 26
        UltraGridColumn265.Header.VisiblePosition = 27
        UltraGridColumn266.Header.VisiblePosition = 28
        UltraGridColumn267.Header.VisiblePosition = 29
        UltraGridColumn268.Header.VisiblePosition = 36
        UltraGridColumn269.Header.VisiblePosition = 33
        UltraGridColumn270.Header.VisiblePosition = 37
        UltraGridColumn271.Header.VisiblePosition = 38
        UltraGridColumn272.Header.VisiblePosition = 39
        UltraGridColumn273.Header.VisiblePosition = 40
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn233, UltraGridColumn234, UltraGridColumn235, UltraGridColumn236, UltraGridColumn237, UltraGridColumn238, UltraGridColumn239, UltraGridColumn240, UltraGridColumn241, UltraGridColumn242, UltraGridColumn243, UltraGridColumn244, UltraGridColumn245, UltraGridColumn246, UltraGridColumn247, UltraGridColumn248, UltraGridColumn249, UltraGridColumn250, UltraGridColumn251, UltraGridColumn252, UltraGridColumn253, UltraGridColumn254, UltraGridColumn255, UltraGridColumn256, UltraGridColumn257, UltraGridColumn258, UltraGridColumn259, UltraGridColumn260, UltraGridColumn261, UltraGridColumn262, UltraGridColumn263, UltraGridColumn264, UltraGridColumn265, UltraGridColumn266, UltraGridColumn267, UltraGridColumn268, UltraGridColumn269, UltraGridColumn270, UltraGridColumn271, UltraGridColumn272, UltraGridColumn273})
        UltraGridColumn274.Header.VisiblePosition = 0
        UltraGridColumn275.Header.VisiblePosition = 1
        UltraGridColumn276.Header.VisiblePosition = 2
        UltraGridColumn277.Header.VisiblePosition = 3
        UltraGridColumn278.Header.VisiblePosition = 4
        UltraGridColumn279.Header.VisiblePosition = 5
        UltraGridColumn280.Header.VisiblePosition = 6
        UltraGridColumn281.Header.VisiblePosition = 7
        UltraGridColumn282.Header.VisiblePosition = 8
        UltraGridColumn283.Header.VisiblePosition = 9
        UltraGridColumn284.Header.VisiblePosition = 10
        UltraGridColumn285.Header.VisiblePosition = 11
        UltraGridColumn286.Header.VisiblePosition = 12
        UltraGridColumn287.Header.VisiblePosition = 13
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn274, UltraGridColumn275, UltraGridColumn276, UltraGridColumn277, UltraGridColumn278, UltraGridColumn279, UltraGridColumn280, UltraGridColumn281, UltraGridColumn282, UltraGridColumn283, UltraGridColumn284, UltraGridColumn285, UltraGridColumn286, UltraGridColumn287})
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.LinesGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.LinesGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.LinesGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.LinesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.LinesGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.LinesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Appearance6.FontData.Name = "Arial"
        Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.FontData.Name = "Arial"
        Appearance7.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance7
        Me.LinesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance8.BackColor = System.Drawing.Color.Navy
        Appearance8.ForeColor = System.Drawing.Color.White
        Me.LinesGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance8
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.LinesGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.LinesGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.LinesGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesGrid.Location = New System.Drawing.Point(7, 11)
        Me.LinesGrid.Name = "Grid"
        Me.LinesGrid.Size = New System.Drawing.Size(370, 270)
        Me.LinesGrid.TabIndex = 41
        Me.LinesGrid.TabStop = False
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "Comandas_Lineas"
        Me.LinesBindingSource.DataSource = Me.OrderDataSet
        '
        'DsComandas
        '
        Me.OrderDataSet.DataSetName = "DsComandas"
        Me.OrderDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BtnAceptar
        '
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Appearance9.BackColor2 = System.Drawing.Color.Lime
        Appearance9.BackHatchStyle = Infragistics.Win.BackHatchStyle.ShingleDown
        Appearance9.ForeColor = System.Drawing.Color.Black
        Me.AcceptButton.Appearance = Appearance9
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(381, 14)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance9
        Me.AcceptButton.Size = New System.Drawing.Size(145, 43)
        Me.AcceptButton.TabIndex = 64
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'BtnCancelar
        '
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Appearance10.BackColor2 = System.Drawing.Color.Lime
        Appearance10.BackHatchStyle = Infragistics.Win.BackHatchStyle.ShingleDown
        Appearance10.ForeColor = System.Drawing.Color.Black
        Me.CancelButton.Appearance = Appearance10
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(125, 14)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance10
        Me.CancelButton.Size = New System.Drawing.Size(145, 43)
        Me.CancelButton.TabIndex = 62
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Calculadora
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.Transparent
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 0
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(7, 7)
        Me.Calculator.MargenDer = 0
        Me.Calculator.MargenInf = 0
        Me.Calculator.MargenIzq = 0
        Me.Calculator.MargenSup = 0
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 3
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(178, 225)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'PanelCalcu
        '
        Me.CalculatorPanel.BackColor = System.Drawing.Color.White
        Me.CalculatorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorPanel.Controls.Add(Me.PriceButton)
        Me.CalculatorPanel.Controls.Add(Me.UnitsButton)
        Me.CalculatorPanel.Controls.Add(Me.Calculator)
        Me.CalculatorPanel.Location = New System.Drawing.Point(453, 47)
        Me.CalculatorPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.CalculatorPanel.Name = "PanelCalcu"
        Me.CalculatorPanel.Size = New System.Drawing.Size(194, 326)
        Me.CalculatorPanel.TabIndex = 43
        '
        'BtnPrecio
        '
        Appearance11.BackColor = System.Drawing.Color.Yellow
        Appearance11.BackColor2 = System.Drawing.Color.Purple
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.PriceButton.Appearance = Appearance11
        Me.PriceButton.BackColor = System.Drawing.Color.Transparent
        Me.PriceButton.ConHover = True
        Me.PriceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PriceButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.PriceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PriceButton.Image = Nothing
        Me.PriceButton.Location = New System.Drawing.Point(7, 279)
        Me.PriceButton.Name = "BtnPrecio"
        Me.PriceButton.PressedAppearance = Appearance11
        Me.PriceButton.Size = New System.Drawing.Size(177, 37)
        Me.PriceButton.TabIndex = 64
        Me.PriceButton.Text = "Cambiar Precio"
        Me.PriceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PriceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'BtnUnidades
        '
        Appearance12.BackColor = System.Drawing.Color.Yellow
        Appearance12.BackColor2 = System.Drawing.Color.Purple
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.UnitsButton.Appearance = Appearance12
        Me.UnitsButton.BackColor = System.Drawing.Color.Transparent
        Me.UnitsButton.ConHover = True
        Me.UnitsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UnitsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.UnitsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.UnitsButton.Image = Nothing
        Me.UnitsButton.Location = New System.Drawing.Point(7, 237)
        Me.UnitsButton.Name = "BtnUnidades"
        Me.UnitsButton.PressedAppearance = Appearance12
        Me.UnitsButton.Size = New System.Drawing.Size(177, 37)
        Me.UnitsButton.TabIndex = 62
        Me.UnitsButton.Text = "Cambiar Unidades"
        Me.UnitsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'PanelMesa
        '
        Me.TablePanel.BackColor = System.Drawing.Color.White
        Me.TablePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TablePanel.Controls.Add(Me.RoomTitleLabel)
        Me.TablePanel.Controls.Add(Me.RoomLabel)
        Me.TablePanel.Controls.Add(Me.OrderTypeLabel)
        Me.TablePanel.Controls.Add(Me.TableLabel)
        Me.TablePanel.Location = New System.Drawing.Point(11, 7)
        Me.TablePanel.Margin = New System.Windows.Forms.Padding(0)
        Me.TablePanel.Name = "PanelMesa"
        Me.TablePanel.Size = New System.Drawing.Size(636, 32)
        Me.TablePanel.TabIndex = 52
        '
        'LblTSalon
        '
        Me.RoomTitleLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTitleLabel.Location = New System.Drawing.Point(139, 5)
        Me.RoomTitleLabel.Name = "LblTSalon"
        Me.RoomTitleLabel.Size = New System.Drawing.Size(51, 20)
        Me.RoomTitleLabel.TabIndex = 50
        Me.RoomTitleLabel.Text = "Salón"
        Me.RoomTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblSalon
        '
        Me.RoomLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RoomLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoomLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.RoomLabel.Location = New System.Drawing.Point(194, 5)
        Me.RoomLabel.Name = "LblSalon"
        Me.RoomLabel.Size = New System.Drawing.Size(43, 20)
        Me.RoomLabel.TabIndex = 49
        Me.RoomLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTipoComanda
        '
        Me.OrderTypeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderTypeLabel.Location = New System.Drawing.Point(7, 5)
        Me.OrderTypeLabel.Name = "LblTipoComanda"
        Me.OrderTypeLabel.Size = New System.Drawing.Size(71, 20)
        Me.OrderTypeLabel.TabIndex = 48
        Me.OrderTypeLabel.Text = "Comanda"
        Me.OrderTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMesa
        '
        Me.TableLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TableLabel.Location = New System.Drawing.Point(81, 5)
        Me.TableLabel.Name = "LblMesa"
        Me.TableLabel.Size = New System.Drawing.Size(48, 20)
        Me.TableLabel.TabIndex = 47
        Me.TableLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormTpvConfirmacionPrecioPeso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 446)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvConfirmacionPrecioPeso"
        Me.ShowInTaskbar = False
        Me.Text = "CONFIRMACIÓN DE PESO / PRECIO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        Me.TotalPanel.ResumeLayout(False)
        Me.TotalPanel.PerformLayout()
        Me.TipPanel.ResumeLayout(False)
        Me.TipPanel.PerformLayout()
        Me.DiscountPanel.ResumeLayout(False)
        Me.DiscountPanel.PerformLayout()
        Me.SurchargePanel.ResumeLayout(False)
        Me.SurchargePanel.PerformLayout()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatorPanel.ResumeLayout(False)
        Me.TablePanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents OrderDataSet As CapaDatos.DsComandas
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents TotalPanel As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TipPanel As System.Windows.Forms.Panel
    Friend WithEvents TipLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountPanel As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SurchargePanel As System.Windows.Forms.Panel
    Friend WithEvents SurchargeLabel As System.Windows.Forms.Label
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CalculatorPanel As System.Windows.Forms.Panel
    Friend WithEvents PriceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UnitsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TablePanel As System.Windows.Forms.Panel
    Friend WithEvents RoomTitleLabel As System.Windows.Forms.Label
    Friend WithEvents RoomLabel As System.Windows.Forms.Label
    Friend WithEvents OrderTypeLabel As System.Windows.Forms.Label
    Friend WithEvents TableLabel As System.Windows.Forms.Label
    Friend WithEvents TotalValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TipValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DiscountValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeValueLabel As CapaUtil.TellaNoLabelFormat

    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
End Class
