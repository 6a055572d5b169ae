<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommandLayoutForm
    Inherits Syncfusion.Windows.Forms.MetroForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Comandas_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioAlfa", 0)
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DtoAlfa", 1)
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalAlfa", 2)
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SupleAlfa", 3)
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Comentarios_Comandas_Lineas", 0)
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Desglose")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Desglose")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Fastfood_Comandas_Lineas", 0)
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mitad")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_fijo")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_LotesNSerie_Comandas_Lineas", 0)
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Menus_Comandas_Lineas", 0)
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IndexGrupo")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Aux")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_Impresion")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Packs_Comandas_Lineas", 0)
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Grupo")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SumarPrecio")
        Dim UltraGridColumn230 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn231 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn232 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn233 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
        Dim UltraGridColumn234 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridColumn235 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn236 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Suplementos_Comandas_Lineas", 0)
        Dim UltraGridColumn237 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn238 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn239 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn240 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn241 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn242 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Desglose")
        Dim UltraGridColumn243 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Desglose")
        Dim UltraGridColumn244 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn245 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn246 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn247 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn248 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn249 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn250 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento")
        Dim UltraGridColumn251 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento_Principal")
        Dim UltraGridColumn252 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Modificada")
        Dim UltraGridColumn253 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
        Dim UltraGridColumn254 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Display")
        Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_IVA")
        Dim UltraGridColumn257 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA")
        Dim UltraGridColumn258 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Invitacion")
        Dim UltraGridColumn259 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Personal")
        Dim UltraGridColumn260 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Regalo")
        Dim UltraGridColumn261 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Teorico_Venta")
        Dim UltraGridColumn262 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Sin_Invita")
        Dim UltraGridColumn263 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
        Dim UltraGridColumn264 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
        Dim UltraGridColumn265 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn266 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Proporcion")
        Dim UltraGridColumn267 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion")
        Dim UltraGridColumn268 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Aux")
        Dim UltraGridColumn269 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_Impresion")
        Dim UltraGridColumn270 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn271 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento_De_Menu")
        Dim UltraGridColumn272 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Regalo")
        Dim UltraGridColumn273 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Vip")
        Dim UltraGridColumn274 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn275 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Proporcion")
        Dim UltraGridColumn276 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn277 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Tratamientos_Comandas_Lineas", 0)
        Dim UltraGridColumn278 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn279 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn280 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn281 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn282 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn283 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn284 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn285 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn286 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn287 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn288 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn289 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn290 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn291 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ConfigSyncButton = New System.Windows.Forms.Button()
        Me.CommandListBox = New System.Windows.Forms.ListBox()
        Me.TpvpcButton = New System.Windows.Forms.Button()
        Me.HelloWorldButton = New System.Windows.Forms.Button()
        Me.SyncButton = New System.Windows.Forms.Button()
        Me.Transaction2Button = New System.Windows.Forms.Button()
        Me.PreviewPanel = New System.Windows.Forms.Panel()
        Me.CommandsPanel = New System.Windows.Forms.Panel()
        Me.LinesGrid = New CapaUtil.TellaNoGrid()
        Me.CommandsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommandsDataSet = New CapaDatos.DsComandas()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.CustomerNameLabel = New System.Windows.Forms.Label()
        Me.SurchargePanel = New System.Windows.Forms.Panel()
        Me.ReturnOptionLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.DiscountPanel = New System.Windows.Forms.Panel()
        Me.SalesModePanel = New System.Windows.Forms.Panel()
        Me.TipPanel = New System.Windows.Forms.Panel()
        Me.FontSizeTrackBar = New System.Windows.Forms.TrackBar()
        Me.CommandConfigButton = New System.Windows.Forms.Button()
        Me.GroupingCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowSupplementsCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowEmployeeCheckBox = New System.Windows.Forms.CheckBox()
        Me.ColumnsLabel = New System.Windows.Forms.Label()
        Me.ShowLevelCheckBox = New System.Windows.Forms.CheckBox()
        Me.MultilineCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowDiscountCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowSubmesaCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowHeaderCheckBox = New System.Windows.Forms.CheckBox()
        Me.FormsActivateButton = New System.Windows.Forms.Button()
        Me.PreviewPanel.SuspendLayout()
        Me.CommandsPanel.SuspendLayout()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel.SuspendLayout()
        CType(Me.FontSizeTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConfigSyncButton
        '
        Me.ConfigSyncButton.Location = New System.Drawing.Point(32, 12)
        Me.ConfigSyncButton.Name = "ButtonConfigSinc"
        Me.ConfigSyncButton.Size = New System.Drawing.Size(165, 89)
        Me.ConfigSyncButton.TabIndex = 0
        Me.ConfigSyncButton.Text = "Config"
        Me.ConfigSyncButton.UseVisualStyleBackColor = True
        '
        'CommandListBox
        '
        Me.CommandListBox.FormattingEnabled = True
        Me.CommandListBox.Location = New System.Drawing.Point(12, 107)
        Me.CommandListBox.Name = "ListBox1"
        Me.CommandListBox.Size = New System.Drawing.Size(173, 407)
        Me.CommandListBox.TabIndex = 1
        '
        'TpvpcButton
        '
        Me.TpvpcButton.Location = New System.Drawing.Point(229, 12)
        Me.TpvpcButton.Name = "Button1"
        Me.TpvpcButton.Size = New System.Drawing.Size(165, 89)
        Me.TpvpcButton.TabIndex = 2
        Me.TpvpcButton.Text = "TPVPC"
        Me.TpvpcButton.UseVisualStyleBackColor = True
        '
        'HelloWorldButton
        '
        Me.HelloWorldButton.Location = New System.Drawing.Point(693, 12)
        Me.HelloWorldButton.Name = "Button2"
        Me.HelloWorldButton.Size = New System.Drawing.Size(165, 89)
        Me.HelloWorldButton.TabIndex = 3
        Me.HelloWorldButton.Text = "hola mundo"
        Me.HelloWorldButton.UseVisualStyleBackColor = True
        '
        'SyncButton
        '
        Me.SyncButton.Location = New System.Drawing.Point(400, 12)
        Me.SyncButton.Name = "Button3"
        Me.SyncButton.Size = New System.Drawing.Size(119, 89)
        Me.SyncButton.TabIndex = 4
        Me.SyncButton.Text = "sincro"
        Me.SyncButton.UseVisualStyleBackColor = True
        '
        'Transaction2Button
        '
        Me.Transaction2Button.Location = New System.Drawing.Point(543, 12)
        Me.Transaction2Button.Name = "Button4"
        Me.Transaction2Button.Size = New System.Drawing.Size(119, 89)
        Me.Transaction2Button.TabIndex = 5
        Me.Transaction2Button.Text = "transaccion 2"
        Me.Transaction2Button.UseVisualStyleBackColor = True
        '
        'PreviewPanel
        '
        Me.PreviewPanel.BackColor = System.Drawing.Color.Gold
        Me.PreviewPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreviewPanel.Controls.Add(Me.CommandsPanel)
        Me.PreviewPanel.Location = New System.Drawing.Point(676, 136)
        Me.PreviewPanel.Name = "PanelPrevisualizacionComandas"
        Me.PreviewPanel.Size = New System.Drawing.Size(503, 352)
        Me.PreviewPanel.TabIndex = 56
        '
        'CommandsPanel
        '
        Me.CommandsPanel.BackColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.CommandsPanel.Controls.Add(Me.LinesGrid)
        Me.CommandsPanel.Controls.Add(Me.BottomPanel)
        Me.CommandsPanel.Location = New System.Drawing.Point(3, 2)
        Me.CommandsPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.CommandsPanel.Name = "PanelComandas"
        Me.CommandsPanel.Padding = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.CommandsPanel.Size = New System.Drawing.Size(495, 345)
        Me.CommandsPanel.TabIndex = 53
        '
        'LinesGrid
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = False
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.CommandsBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.LinesGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        Appearance2.FontData.SizeInPoints = 14.0!
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn7.CellAppearance = Appearance2
        Appearance3.FontData.SizeInPoints = 14.0!
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn7.Header.Appearance = Appearance3
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn7.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn7.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn7.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(331, 0)
        UltraGridColumn7.RowLayoutColumnInfo.SpanX = 8
        UltraGridColumn7.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn7.Width = 117
        UltraGridColumn8.Header.Caption = "Uds"
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn8.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn8.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn8.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(81, 0)
        UltraGridColumn8.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn8.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn8.Width = 63
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.MaskInput = "{double:-10.2}"
        UltraGridColumn9.RowLayoutColumnInfo.CellInsets.Left = 80
        UltraGridColumn9.RowLayoutColumnInfo.LabelInsets.Left = 80
        UltraGridColumn9.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn9.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn9.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(63, 0)
        UltraGridColumn9.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn9.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn9.Width = 66
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.MaskInput = "{double:-10.2}"
        UltraGridColumn10.RowLayoutColumnInfo.OriginX = 3
        UltraGridColumn10.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn10.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(59, 0)
        UltraGridColumn10.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn10.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn10.Width = 66
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.MaskInput = "{double:-10.2}"
        UltraGridColumn14.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn14.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn14.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(53, 0)
        UltraGridColumn14.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn14.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn14.Width = 73
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.Left
        UltraGridColumn17.RowLayoutColumnInfo.OriginX = 5
        UltraGridColumn17.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn17.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(77, 0)
        UltraGridColumn17.RowLayoutColumnInfo.PreferredLabelSize = New System.Drawing.Size(0, 26)
        UltraGridColumn17.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn17.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn17.Width = 66
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 28
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 29
        UltraGridColumn30.Hidden = True
        UltraGridColumn31.Header.VisiblePosition = 30
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.Header.VisiblePosition = 31
        UltraGridColumn32.Hidden = True
        UltraGridColumn33.Header.VisiblePosition = 32
        UltraGridColumn33.Hidden = True
        UltraGridColumn34.Header.VisiblePosition = 33
        UltraGridColumn34.Hidden = True
        UltraGridColumn35.Header.VisiblePosition = 34
        UltraGridColumn35.Hidden = True
        UltraGridColumn36.Header.VisiblePosition = 35
        UltraGridColumn36.Hidden = True
        UltraGridColumn37.Header.VisiblePosition = 36
        UltraGridColumn37.Hidden = True
        UltraGridColumn38.Header.VisiblePosition = 37
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.Header.VisiblePosition = 38
        UltraGridColumn39.Hidden = True
        UltraGridColumn40.Header.VisiblePosition = 39
        UltraGridColumn40.Hidden = True
        UltraGridColumn41.Header.VisiblePosition = 40
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.Header.VisiblePosition = 41
        UltraGridColumn42.Hidden = True
        UltraGridColumn43.Header.VisiblePosition = 42
        UltraGridColumn43.Hidden = True
        UltraGridColumn44.Header.VisiblePosition = 43
        UltraGridColumn44.Hidden = True
        UltraGridColumn45.Header.VisiblePosition = 44
        UltraGridColumn45.Hidden = True
        UltraGridColumn46.Header.VisiblePosition = 45
        UltraGridColumn46.Hidden = True
        UltraGridColumn47.Header.VisiblePosition = 46
        UltraGridColumn47.Hidden = True
        UltraGridColumn48.Header.VisiblePosition = 47
        UltraGridColumn48.Hidden = True
        UltraGridColumn49.Header.VisiblePosition = 48
        UltraGridColumn49.Hidden = True
        UltraGridColumn50.Header.VisiblePosition = 49
        UltraGridColumn50.Hidden = True
        UltraGridColumn51.Header.VisiblePosition = 50
        UltraGridColumn51.Hidden = True
        UltraGridColumn52.Header.VisiblePosition = 51
        UltraGridColumn52.Hidden = True
        UltraGridColumn53.Header.VisiblePosition = 52
        UltraGridColumn53.Hidden = True
        UltraGridColumn54.Header.VisiblePosition = 53
        UltraGridColumn54.Hidden = True
        UltraGridColumn55.Header.VisiblePosition = 54
        UltraGridColumn55.Hidden = True
        UltraGridColumn56.Header.VisiblePosition = 55
        UltraGridColumn56.Hidden = True
        UltraGridColumn57.Header.VisiblePosition = 56
        UltraGridColumn57.Hidden = True
        UltraGridColumn58.Header.VisiblePosition = 57
        UltraGridColumn58.Hidden = True
        UltraGridColumn59.Header.VisiblePosition = 58
        UltraGridColumn59.Hidden = True
        UltraGridColumn60.Header.VisiblePosition = 59
        UltraGridColumn60.Hidden = True
        UltraGridColumn61.Header.VisiblePosition = 60
        UltraGridColumn61.Hidden = True
        UltraGridColumn62.Header.VisiblePosition = 61
        UltraGridColumn62.Hidden = True
        UltraGridColumn63.Header.VisiblePosition = 62
        UltraGridColumn63.Hidden = True
        UltraGridColumn64.Header.VisiblePosition = 63
        UltraGridColumn64.Hidden = True
        UltraGridColumn65.Header.VisiblePosition = 64
        UltraGridColumn65.Hidden = True
        UltraGridColumn66.Header.VisiblePosition = 65
        UltraGridColumn66.Hidden = True
        UltraGridColumn67.Header.VisiblePosition = 66
        UltraGridColumn67.Hidden = True
        UltraGridColumn68.Header.VisiblePosition = 67
        UltraGridColumn68.Hidden = True
        UltraGridColumn69.Header.VisiblePosition = 68
        UltraGridColumn69.Hidden = True
        UltraGridColumn70.Header.VisiblePosition = 69
        UltraGridColumn70.Hidden = True
        UltraGridColumn71.Header.VisiblePosition = 70
        UltraGridColumn71.Hidden = True
        UltraGridColumn72.Header.VisiblePosition = 71
        UltraGridColumn72.Hidden = True
        UltraGridColumn73.Header.VisiblePosition = 72
        UltraGridColumn73.Hidden = True
        UltraGridColumn74.Header.VisiblePosition = 73
        UltraGridColumn74.Hidden = True
        UltraGridColumn75.Header.VisiblePosition = 74
        UltraGridColumn75.Hidden = True
        UltraGridColumn76.Header.VisiblePosition = 75
        UltraGridColumn76.Hidden = True
        UltraGridColumn77.Header.VisiblePosition = 76
        UltraGridColumn77.Hidden = True
        UltraGridColumn78.Header.VisiblePosition = 77
        UltraGridColumn78.Hidden = True
        UltraGridColumn79.Header.VisiblePosition = 78
        UltraGridColumn79.Hidden = True
        UltraGridColumn80.Header.VisiblePosition = 79
        UltraGridColumn80.Hidden = True
        UltraGridColumn81.Header.VisiblePosition = 80
        UltraGridColumn81.Hidden = True
        UltraGridColumn82.Header.VisiblePosition = 81
        UltraGridColumn82.Hidden = True
        UltraGridColumn83.Header.VisiblePosition = 82
        UltraGridColumn83.Hidden = True
        UltraGridColumn84.Header.VisiblePosition = 83
        UltraGridColumn84.Hidden = True
        UltraGridColumn85.Header.VisiblePosition = 84
        UltraGridColumn85.Hidden = True
        UltraGridColumn86.Header.VisiblePosition = 85
        UltraGridColumn86.Hidden = True
        UltraGridColumn87.Header.VisiblePosition = 86
        UltraGridColumn87.Hidden = True
        UltraGridColumn88.Header.VisiblePosition = 87
        UltraGridColumn88.Hidden = True
        UltraGridColumn89.Header.VisiblePosition = 88
        UltraGridColumn89.Hidden = True
        UltraGridColumn90.Header.VisiblePosition = 89
        UltraGridColumn90.Hidden = True
        UltraGridColumn91.Header.VisiblePosition = 90
        UltraGridColumn91.Hidden = True
        UltraGridColumn92.Header.VisiblePosition = 91
        UltraGridColumn92.Hidden = True
        UltraGridColumn93.Header.VisiblePosition = 92
        UltraGridColumn93.Hidden = True
        UltraGridColumn94.Header.VisiblePosition = 93
        UltraGridColumn94.Hidden = True
        UltraGridColumn95.Header.VisiblePosition = 94
        UltraGridColumn95.Hidden = True
        UltraGridColumn96.Header.VisiblePosition = 95
        UltraGridColumn96.Hidden = True
        UltraGridColumn97.Header.VisiblePosition = 96
        UltraGridColumn97.Hidden = True
        UltraGridColumn98.Header.VisiblePosition = 97
        UltraGridColumn98.Hidden = True
        UltraGridColumn99.Header.VisiblePosition = 98
        UltraGridColumn99.Hidden = True
        UltraGridColumn100.Header.VisiblePosition = 99
        UltraGridColumn100.Hidden = True
        UltraGridColumn101.Header.VisiblePosition = 100
        UltraGridColumn101.Hidden = True
        UltraGridColumn102.Header.VisiblePosition = 101
        UltraGridColumn102.Hidden = True
        UltraGridColumn103.Header.VisiblePosition = 102
        UltraGridColumn103.Hidden = True
        UltraGridColumn104.Header.VisiblePosition = 103
        UltraGridColumn104.Hidden = True
        UltraGridColumn105.Header.VisiblePosition = 104
        UltraGridColumn105.Hidden = True
        UltraGridColumn106.Header.VisiblePosition = 105
        UltraGridColumn106.Hidden = True
        UltraGridColumn107.Header.VisiblePosition = 106
        UltraGridColumn107.Hidden = True
        UltraGridColumn108.Header.VisiblePosition = 107
        UltraGridColumn108.Hidden = True
        UltraGridColumn109.Header.VisiblePosition = 108
        UltraGridColumn109.Hidden = True
        UltraGridColumn110.Header.VisiblePosition = 109
        UltraGridColumn110.Hidden = True
        UltraGridColumn111.Header.VisiblePosition = 110
        UltraGridColumn111.Hidden = True
        UltraGridColumn112.Header.VisiblePosition = 111
        UltraGridColumn112.Hidden = True
        UltraGridColumn113.Header.VisiblePosition = 112
        UltraGridColumn113.Hidden = True
        UltraGridColumn114.Header.VisiblePosition = 113
        UltraGridColumn114.Hidden = True
        UltraGridColumn115.Header.VisiblePosition = 114
        UltraGridColumn115.Hidden = True
        UltraGridColumn116.Header.VisiblePosition = 115
        UltraGridColumn116.Hidden = True
        UltraGridColumn117.Header.VisiblePosition = 116
        UltraGridColumn117.Hidden = True
        UltraGridColumn118.Header.VisiblePosition = 117
        UltraGridColumn118.Hidden = True
        UltraGridColumn119.Header.VisiblePosition = 118
        UltraGridColumn119.Hidden = True
        UltraGridColumn120.Header.VisiblePosition = 119
        UltraGridColumn120.Hidden = True
        UltraGridColumn121.Header.VisiblePosition = 120
        UltraGridColumn121.Hidden = True
        UltraGridColumn122.Header.VisiblePosition = 121
        UltraGridColumn122.Hidden = True
        UltraGridColumn123.Header.VisiblePosition = 122
        UltraGridColumn123.Hidden = True
        UltraGridColumn124.Header.VisiblePosition = 123
        UltraGridColumn124.Hidden = True
        UltraGridColumn125.Header.VisiblePosition = 124
        UltraGridColumn125.Hidden = True
        UltraGridColumn126.Header.VisiblePosition = 125
        UltraGridColumn126.Hidden = True
        UltraGridColumn127.Header.VisiblePosition = 126
        UltraGridColumn127.Hidden = True
        UltraGridColumn128.Header.VisiblePosition = 127
        UltraGridColumn128.Hidden = True
        UltraGridColumn129.Header.VisiblePosition = 128
        UltraGridColumn129.Hidden = True
        UltraGridColumn130.Header.VisiblePosition = 129
        UltraGridColumn130.Hidden = True
        UltraGridColumn131.Header.VisiblePosition = 130
        UltraGridColumn131.Hidden = True
        UltraGridColumn132.Header.VisiblePosition = 131
        UltraGridColumn132.Hidden = True
        UltraGridColumn133.Header.VisiblePosition = 132
        UltraGridColumn133.Hidden = True
        UltraGridColumn134.Header.VisiblePosition = 133
        UltraGridColumn134.Hidden = True
        UltraGridColumn135.Header.VisiblePosition = 134
        UltraGridColumn135.Hidden = True
        UltraGridColumn136.Header.VisiblePosition = 136
        UltraGridColumn136.Hidden = True
        UltraGridColumn137.Header.VisiblePosition = 139
        UltraGridColumn137.Hidden = True
        UltraGridColumn138.Header.VisiblePosition = 137
        UltraGridColumn138.Hidden = True
        UltraGridColumn139.Header.VisiblePosition = 140
        UltraGridColumn139.Hidden = True
        UltraGridColumn140.Header.VisiblePosition = 141
        UltraGridColumn140.Hidden = True
        UltraGridColumn141.Header.VisiblePosition = 143
        UltraGridColumn141.Hidden = True
        UltraGridColumn142.Header.VisiblePosition = 145
        UltraGridColumn142.Hidden = True
        UltraGridColumn143.Header.VisiblePosition = 147
        UltraGridColumn143.Hidden = True
        UltraGridColumn144.Header.VisiblePosition = 149
        UltraGridColumn144.Hidden = True
        UltraGridColumn145.Header.VisiblePosition = 151
        UltraGridColumn145.Hidden = True
        UltraGridColumn146.Header.VisiblePosition = 150
        UltraGridColumn146.Hidden = True
        UltraGridColumn147.Header.VisiblePosition = 152
        UltraGridColumn147.Hidden = True
        UltraGridColumn148.Header.VisiblePosition = 154
        UltraGridColumn149.Header.VisiblePosition = 146
        UltraGridColumn149.Hidden = True
        UltraGridColumn150.Header.VisiblePosition = 155
        UltraGridColumn151.Header.VisiblePosition = 148
        UltraGridColumn151.Hidden = True
        UltraGridColumn152.Header.VisiblePosition = 153
        UltraGridColumn152.Hidden = True
        UltraGridColumn153.Header.Caption = "Precio"
        UltraGridColumn153.Header.VisiblePosition = 135
        UltraGridColumn153.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn153.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn153.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(99, 0)
        UltraGridColumn153.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn153.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn153.Width = 60
        UltraGridColumn154.Header.Caption = "Dto."
        UltraGridColumn154.Header.VisiblePosition = 138
        UltraGridColumn154.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn154.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn154.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(61, 0)
        UltraGridColumn154.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn154.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn154.Width = 55
        UltraGridColumn155.Header.Caption = "Total"
        UltraGridColumn155.Header.VisiblePosition = 142
        UltraGridColumn155.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn155.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn155.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn155.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn155.Width = 66
        UltraGridColumn156.Header.Caption = "Supl."
        UltraGridColumn156.Header.VisiblePosition = 144
        UltraGridColumn156.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn156.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn156.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(70, 0)
        UltraGridColumn156.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn156.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn156.Width = 66
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10,
            UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20,
            UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30,
            UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40,
            UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50,
            UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60,
            UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70,
            UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80,
            UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90,
            UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100,
            UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110,
            UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120,
            UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130,
            UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140,
            UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150,
            UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156})
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand1.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand1.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.[Default]
        UltraGridBand1.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand1.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand1.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.UseRowLayout = True
        UltraGridColumn157.Header.VisiblePosition = 0
        UltraGridColumn158.Header.VisiblePosition = 1
        UltraGridColumn159.Header.VisiblePosition = 2
        UltraGridColumn160.Header.VisiblePosition = 3
        UltraGridColumn161.Header.VisiblePosition = 4
        UltraGridColumn162.Header.VisiblePosition = 5
        UltraGridColumn163.Header.VisiblePosition = 6
        UltraGridColumn164.Header.VisiblePosition = 7
        UltraGridColumn165.Header.VisiblePosition = 8
        UltraGridColumn166.Header.VisiblePosition = 9
        UltraGridColumn167.Header.VisiblePosition = 10
        UltraGridColumn168.Header.VisiblePosition = 11
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166,
            UltraGridColumn167, UltraGridColumn168})
        UltraGridBand2.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand2.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand2.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand2.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand2.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.[Default]
        UltraGridBand2.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand2.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand2.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand2.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn169.Header.VisiblePosition = 0
        UltraGridColumn170.Header.VisiblePosition = 1
        UltraGridColumn171.Header.VisiblePosition = 2
        UltraGridColumn172.Header.VisiblePosition = 3
        UltraGridColumn173.Header.VisiblePosition = 4
        UltraGridColumn174.Header.VisiblePosition = 5
        UltraGridColumn175.Header.VisiblePosition = 6
        UltraGridColumn176.Header.VisiblePosition = 7
        UltraGridColumn177.Header.VisiblePosition = 8
        UltraGridColumn178.Header.VisiblePosition = 9
        UltraGridColumn179.Header.VisiblePosition = 10
        UltraGridColumn180.Header.VisiblePosition = 11
        UltraGridColumn181.Header.VisiblePosition = 12
        UltraGridColumn182.Header.VisiblePosition = 13
        UltraGridColumn183.Header.VisiblePosition = 14
        UltraGridColumn184.Header.VisiblePosition = 15
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178,
            UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184})
        UltraGridBand3.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand3.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand3.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand3.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand3.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.[Default]
        UltraGridBand3.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand3.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand3.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand3.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn185.Header.VisiblePosition = 0
        UltraGridColumn185.Hidden = True
        UltraGridColumn186.Header.VisiblePosition = 1
        UltraGridColumn186.Hidden = True
        UltraGridColumn187.Header.VisiblePosition = 2
        UltraGridColumn187.Hidden = True
        UltraGridColumn188.Header.VisiblePosition = 3
        UltraGridColumn188.Hidden = True
        UltraGridColumn189.Header.VisiblePosition = 4
        UltraGridColumn189.Hidden = True
        UltraGridColumn190.Header.VisiblePosition = 5
        UltraGridColumn190.Hidden = True
        UltraGridColumn191.Header.VisiblePosition = 6
        UltraGridColumn191.Hidden = True
        UltraGridColumn192.Header.VisiblePosition = 7
        UltraGridColumn192.Hidden = True
        UltraGridColumn193.Header.VisiblePosition = 8
        UltraGridColumn193.Hidden = True
        UltraGridColumn194.Header.VisiblePosition = 9
        UltraGridColumn194.Hidden = True
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194})
        UltraGridBand4.Hidden = True
        UltraGridColumn195.Header.VisiblePosition = 0
        UltraGridColumn196.Header.VisiblePosition = 1
        UltraGridColumn197.Header.VisiblePosition = 2
        UltraGridColumn198.Header.VisiblePosition = 3
        UltraGridColumn199.Header.VisiblePosition = 4
        UltraGridColumn200.Header.VisiblePosition = 5
        UltraGridColumn201.Header.VisiblePosition = 6
        UltraGridColumn202.Header.VisiblePosition = 7
        UltraGridColumn203.Header.VisiblePosition = 8
        UltraGridColumn204.Header.VisiblePosition = 9
        UltraGridColumn205.Header.VisiblePosition = 10
        UltraGridColumn206.Header.VisiblePosition = 11
        UltraGridColumn207.Header.VisiblePosition = 12
        UltraGridColumn208.Header.VisiblePosition = 13
        UltraGridColumn209.Header.VisiblePosition = 14
        UltraGridColumn210.Header.VisiblePosition = 15
        UltraGridColumn211.Header.VisiblePosition = 16
        UltraGridColumn212.Header.VisiblePosition = 17
        UltraGridColumn213.Header.VisiblePosition = 18
        UltraGridColumn214.Header.VisiblePosition = 19
        UltraGridColumn215.Header.VisiblePosition = 20
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203, UltraGridColumn204,
            UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210, UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214,
            UltraGridColumn215})
        UltraGridBand5.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand5.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand5.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand5.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand5.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand5.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand5.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.[Default]
        UltraGridBand5.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand5.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand5.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand5.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand5.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn216.Header.VisiblePosition = 0
        UltraGridColumn216.Hidden = True
        UltraGridColumn217.Header.VisiblePosition = 1
        UltraGridColumn217.Hidden = True
        UltraGridColumn218.Header.VisiblePosition = 2
        UltraGridColumn218.Hidden = True
        UltraGridColumn219.Header.VisiblePosition = 3
        UltraGridColumn219.Hidden = True
        UltraGridColumn220.Header.VisiblePosition = 4
        UltraGridColumn220.Hidden = True
        UltraGridColumn221.Header.VisiblePosition = 5
        UltraGridColumn221.Hidden = True
        UltraGridColumn222.Header.VisiblePosition = 6
        UltraGridColumn222.Hidden = True
        UltraGridColumn223.Header.VisiblePosition = 7
        UltraGridColumn223.Hidden = True
        UltraGridColumn224.Header.VisiblePosition = 8
        UltraGridColumn224.Hidden = True
        UltraGridColumn225.Header.VisiblePosition = 9
        UltraGridColumn225.Hidden = True
        UltraGridColumn226.Header.VisiblePosition = 10
        UltraGridColumn226.Hidden = True
        UltraGridColumn227.Header.VisiblePosition = 11
        UltraGridColumn227.Hidden = True
        UltraGridColumn228.Header.VisiblePosition = 12
        UltraGridColumn228.Hidden = True
        UltraGridColumn229.Header.VisiblePosition = 13
        UltraGridColumn229.Hidden = True
        UltraGridColumn230.Header.VisiblePosition = 14
        UltraGridColumn230.Hidden = True
        UltraGridColumn231.Header.VisiblePosition = 15
        UltraGridColumn231.Hidden = True
        UltraGridColumn232.Header.VisiblePosition = 16
        UltraGridColumn232.Hidden = True
        UltraGridColumn233.Header.VisiblePosition = 17
        UltraGridColumn233.Hidden = True
        UltraGridColumn234.Header.VisiblePosition = 18
        UltraGridColumn234.Hidden = True
        UltraGridColumn235.Header.VisiblePosition = 19
        UltraGridColumn235.Hidden = True
        UltraGridColumn236.Header.VisiblePosition = 20
        UltraGridColumn236.Hidden = True
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225,
            UltraGridColumn226, UltraGridColumn227, UltraGridColumn228, UltraGridColumn229, UltraGridColumn230, UltraGridColumn231, UltraGridColumn232, UltraGridColumn233, UltraGridColumn234, UltraGridColumn235,
            UltraGridColumn236})
        UltraGridBand6.Hidden = True
        UltraGridColumn237.Header.VisiblePosition = 0
        UltraGridColumn238.Header.VisiblePosition = 1
        UltraGridColumn239.Header.VisiblePosition = 2
        UltraGridColumn240.Header.VisiblePosition = 3
        UltraGridColumn241.Header.VisiblePosition = 4
        UltraGridColumn242.Header.VisiblePosition = 5
        UltraGridColumn243.Header.VisiblePosition = 30
        UltraGridColumn244.Header.VisiblePosition = 6
        UltraGridColumn245.Header.VisiblePosition = 7
        UltraGridColumn246.Header.VisiblePosition = 8
        UltraGridColumn247.Header.VisiblePosition = 9
        UltraGridColumn248.Header.VisiblePosition = 10
        UltraGridColumn249.Header.VisiblePosition = 11
        UltraGridColumn250.Header.VisiblePosition = 12
        UltraGridColumn251.Header.VisiblePosition = 13
        UltraGridColumn252.Header.VisiblePosition = 14
        UltraGridColumn253.Header.VisiblePosition = 15
        UltraGridColumn254.Header.VisiblePosition = 16
        UltraGridColumn255.Header.VisiblePosition = 17
        UltraGridColumn256.Header.VisiblePosition = 18
        UltraGridColumn257.Header.VisiblePosition = 19
        UltraGridColumn258.Header.VisiblePosition = 32
        UltraGridColumn259.Header.VisiblePosition = 35
        UltraGridColumn260.Header.VisiblePosition = 34
        UltraGridColumn261.Header.VisiblePosition = 20
        UltraGridColumn262.Header.VisiblePosition = 31
        UltraGridColumn263.Header.VisiblePosition = 21
        UltraGridColumn264.Header.VisiblePosition = 22
        UltraGridColumn265.Header.VisiblePosition = 23
        UltraGridColumn266.Header.VisiblePosition = 24
        UltraGridColumn267.Header.VisiblePosition = 25
        UltraGridColumn268.Header.VisiblePosition = 26
        UltraGridColumn269.Header.VisiblePosition = 27
        UltraGridColumn270.Header.VisiblePosition = 28
        UltraGridColumn271.Header.VisiblePosition = 29
        UltraGridColumn272.Header.VisiblePosition = 36
        UltraGridColumn273.Header.VisiblePosition = 33
        UltraGridColumn274.Header.VisiblePosition = 37
        UltraGridColumn275.Header.VisiblePosition = 38
        UltraGridColumn276.Header.VisiblePosition = 39
        UltraGridColumn277.Header.VisiblePosition = 40
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn237, UltraGridColumn238, UltraGridColumn239, UltraGridColumn240, UltraGridColumn241, UltraGridColumn242, UltraGridColumn243, UltraGridColumn244, UltraGridColumn245, UltraGridColumn246,
            UltraGridColumn247, UltraGridColumn248, UltraGridColumn249, UltraGridColumn250, UltraGridColumn251, UltraGridColumn252, UltraGridColumn253, UltraGridColumn254, UltraGridColumn255, UltraGridColumn256,
            UltraGridColumn257, UltraGridColumn258, UltraGridColumn259, UltraGridColumn260, UltraGridColumn261, UltraGridColumn262, UltraGridColumn263, UltraGridColumn264, UltraGridColumn265, UltraGridColumn266,
            UltraGridColumn267, UltraGridColumn268, UltraGridColumn269, UltraGridColumn270, UltraGridColumn271, UltraGridColumn272, UltraGridColumn273, UltraGridColumn274, UltraGridColumn275, UltraGridColumn276,
            UltraGridColumn277})
        UltraGridBand7.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand7.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand7.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand7.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand7.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand7.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand7.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.[Default]
        UltraGridBand7.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand7.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand7.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand7.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand7.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn278.Header.VisiblePosition = 0
        UltraGridColumn279.Header.VisiblePosition = 1
        UltraGridColumn280.Header.VisiblePosition = 2
        UltraGridColumn281.Header.VisiblePosition = 3
        UltraGridColumn282.Header.VisiblePosition = 4
        UltraGridColumn283.Header.VisiblePosition = 5
        UltraGridColumn284.Header.VisiblePosition = 6
        UltraGridColumn285.Header.VisiblePosition = 7
        UltraGridColumn286.Header.VisiblePosition = 8
        UltraGridColumn287.Header.VisiblePosition = 9
        UltraGridColumn288.Header.VisiblePosition = 10
        UltraGridColumn289.Header.VisiblePosition = 11
        UltraGridColumn290.Header.VisiblePosition = 12
        UltraGridColumn291.Header.VisiblePosition = 13
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn278, UltraGridColumn279, UltraGridColumn280, UltraGridColumn281, UltraGridColumn282, UltraGridColumn283, UltraGridColumn284, UltraGridColumn285, UltraGridColumn286, UltraGridColumn287,
            UltraGridColumn288, UltraGridColumn289, UltraGridColumn290, UltraGridColumn291})
        UltraGridBand8.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand8.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand8.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand8.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand8.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand8.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand8.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.[Default]
        UltraGridBand8.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand8.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand8.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand8.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand8.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.LinesGrid.DisplayLayout.InterBandSpacing = 0
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.LinesGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.LinesGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.LinesGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.LinesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.LinesGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.LinesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Right
        Me.LinesGrid.DisplayLayout.Override.CellAppearance = Appearance4
        Me.LinesGrid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(192, 192, 0)
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(92, 92, 0)
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Right
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(255, 255, 160)
        Appearance6.FontData.Name = "Arial"
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.FontData.Name = "Arial"
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance7
        Me.LinesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance8.BackColor = System.Drawing.Color.FromArgb(255, 160, 32)
        Me.LinesGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance8
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.LinesGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        Me.LinesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.LinesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.LinesGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.LinesGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesGrid.Location = New System.Drawing.Point(6, 23)
        Me.LinesGrid.Name = "GridLineas"
        Me.LinesGrid.Size = New System.Drawing.Size(476, 252)
        Me.LinesGrid.TabIndex = 39
        Me.LinesGrid.TabStop = False
        '
        'CommandsBindingSource
        '
        Me.CommandsBindingSource.DataMember = "Comandas_Lineas"
        Me.CommandsBindingSource.DataSource = Me.CommandsDataSet
        '
        'CommandsDataSet
        '
        Me.CommandsDataSet.DataSetName = "DsComandas"
        Me.CommandsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BottomPanel
        '
        Me.BottomPanel.Controls.Add(Me.CustomerNameLabel)
        Me.BottomPanel.Controls.Add(Me.SurchargePanel)
        Me.BottomPanel.Controls.Add(Me.ReturnOptionLabel)
        Me.BottomPanel.Controls.Add(Me.DiscountPanel)
        Me.BottomPanel.Controls.Add(Me.SalesModePanel)
        Me.BottomPanel.Controls.Add(Me.TipPanel)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(3, 284)
        Me.BottomPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.BottomPanel.Name = "PanelBajoComanda"
        Me.BottomPanel.Size = New System.Drawing.Size(489, 60)
        Me.BottomPanel.TabIndex = 127
        '
        'CustomerNameLabel
        '
        Me.CustomerNameLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CustomerNameLabel.BackColor = System.Drawing.Color.Black
        Me.CustomerNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CustomerNameLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameLabel.ForeColor = System.Drawing.Color.White
        Me.CustomerNameLabel.Location = New System.Drawing.Point(1, 36)
        Me.CustomerNameLabel.Name = "LblNombreCliente"
        Me.CustomerNameLabel.Size = New System.Drawing.Size(485, 22)
        Me.CustomerNameLabel.TabIndex = 39
        Me.CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SurchargePanel
        '
        Me.SurchargePanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SurchargePanel.BackColor = System.Drawing.Color.Black
        Me.SurchargePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SurchargePanel.Location = New System.Drawing.Point(195, 5)
        Me.SurchargePanel.Name = "PanelLRecargo"
        Me.SurchargePanel.Size = New System.Drawing.Size(97, 32)
        Me.SurchargePanel.TabIndex = 40
        '
        'ReturnOptionLabel
        '
        Me.ReturnOptionLabel.Activo = False
        Me.ReturnOptionLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReturnOptionLabel.BackColor = System.Drawing.Color.White
        Me.ReturnOptionLabel.BackColor1 = System.Drawing.Color.White
        Me.ReturnOptionLabel.BackColor2 = System.Drawing.Color.White
        Me.ReturnOptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReturnOptionLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnOptionLabel.ForeColor = System.Drawing.Color.Black
        Me.ReturnOptionLabel.ForeColor1 = System.Drawing.Color.Black
        Me.ReturnOptionLabel.ForeColor2 = System.Drawing.Color.White
        Me.ReturnOptionLabel.Intervalo = 500.0R
        Me.ReturnOptionLabel.Location = New System.Drawing.Point(346, 37)
        Me.ReturnOptionLabel.Name = "LblPOpcionDevol"
        Me.ReturnOptionLabel.Size = New System.Drawing.Size(140, 21)
        Me.ReturnOptionLabel.TabIndex = 119
        Me.ReturnOptionLabel.Text = "DEVOLUCIÓN"
        Me.ReturnOptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReturnOptionLabel.Visible = False
        '
        'DiscountPanel
        '
        Me.DiscountPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DiscountPanel.BackColor = System.Drawing.Color.Black
        Me.DiscountPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DiscountPanel.Location = New System.Drawing.Point(292, 5)
        Me.DiscountPanel.Name = "PanelLDescuento"
        Me.DiscountPanel.Size = New System.Drawing.Size(97, 32)
        Me.DiscountPanel.TabIndex = 41
        '
        'SalesModePanel
        '
        Me.SalesModePanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SalesModePanel.BackColor = System.Drawing.Color.Black
        Me.SalesModePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SalesModePanel.Location = New System.Drawing.Point(1, 5)
        Me.SalesModePanel.Name = "PanelLModoVenta"
        Me.SalesModePanel.Size = New System.Drawing.Size(194, 32)
        Me.SalesModePanel.TabIndex = 43
        '
        'TipPanel
        '
        Me.TipPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TipPanel.BackColor = System.Drawing.Color.Black
        Me.TipPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TipPanel.Location = New System.Drawing.Point(389, 5)
        Me.TipPanel.Name = "PanelLPropina"
        Me.TipPanel.Size = New System.Drawing.Size(97, 32)
        Me.TipPanel.TabIndex = 54
        '
        'FontSizeTrackBar
        '
        Me.FontSizeTrackBar.Location = New System.Drawing.Point(229, 153)
        Me.FontSizeTrackBar.Maximum = 20
        Me.FontSizeTrackBar.Minimum = 8
        Me.FontSizeTrackBar.Name = "SizeFuenteTrackBar"
        Me.FontSizeTrackBar.Size = New System.Drawing.Size(344, 45)
        Me.FontSizeTrackBar.TabIndex = 57
        Me.FontSizeTrackBar.Value = 8
        '
        'CommandConfigButton
        '
        Me.CommandConfigButton.Location = New System.Drawing.Point(229, 204)
        Me.CommandConfigButton.Name = "ButtonConfig"
        Me.CommandConfigButton.Size = New System.Drawing.Size(119, 30)
        Me.CommandConfigButton.TabIndex = 58
        Me.CommandConfigButton.Text = "Config Comanda"
        Me.CommandConfigButton.UseVisualStyleBackColor = True
        '
        'GroupingCheckBox
        '
        Me.GroupingCheckBox.AutoSize = True
        Me.GroupingCheckBox.Location = New System.Drawing.Point(229, 266)
        Me.GroupingCheckBox.Name = "AgrupacionCheckBox"
        Me.GroupingCheckBox.Size = New System.Drawing.Size(118, 17)
        Me.GroupingCheckBox.TabIndex = 59
        Me.GroupingCheckBox.Text = "Agrupacion Niveles"
        Me.GroupingCheckBox.UseVisualStyleBackColor = True
        '
        'ShowSupplementsCheckBox
        '
        Me.ShowSupplementsCheckBox.AutoSize = True
        Me.ShowSupplementsCheckBox.Location = New System.Drawing.Point(229, 374)
        Me.ShowSupplementsCheckBox.Name = "VerSuplCheckBox"
        Me.ShowSupplementsCheckBox.Size = New System.Drawing.Size(87, 17)
        Me.ShowSupplementsCheckBox.TabIndex = 60
        Me.ShowSupplementsCheckBox.Text = "Suplementos"
        Me.ShowSupplementsCheckBox.UseVisualStyleBackColor = True
        '
        'ShowEmployeeCheckBox
        '
        Me.ShowEmployeeCheckBox.AutoSize = True
        Me.ShowEmployeeCheckBox.Location = New System.Drawing.Point(229, 420)
        Me.ShowEmployeeCheckBox.Name = "VerEmplCheckBox"
        Me.ShowEmployeeCheckBox.Size = New System.Drawing.Size(73, 17)
        Me.ShowEmployeeCheckBox.TabIndex = 61
        Me.ShowEmployeeCheckBox.Text = "Empleado"
        Me.ShowEmployeeCheckBox.UseVisualStyleBackColor = True
        '
        'ColumnsLabel
        '
        Me.ColumnsLabel.AutoSize = True
        Me.ColumnsLabel.Location = New System.Drawing.Point(226, 355)
        Me.ColumnsLabel.Name = "Label1"
        Me.ColumnsLabel.Size = New System.Drawing.Size(53, 13)
        Me.ColumnsLabel.TabIndex = 62
        Me.ColumnsLabel.Text = "Columnas"
        '
        'ShowLevelCheckBox
        '
        Me.ShowLevelCheckBox.AutoSize = True
        Me.ShowLevelCheckBox.Location = New System.Drawing.Point(229, 443)
        Me.ShowLevelCheckBox.Name = "VerNivelCheckBox"
        Me.ShowLevelCheckBox.Size = New System.Drawing.Size(50, 17)
        Me.ShowLevelCheckBox.TabIndex = 63
        Me.ShowLevelCheckBox.Text = "Nivel"
        Me.ShowLevelCheckBox.UseVisualStyleBackColor = True
        '
        'MultilineCheckBox
        '
        Me.MultilineCheckBox.AutoSize = True
        Me.MultilineCheckBox.Location = New System.Drawing.Point(229, 299)
        Me.MultilineCheckBox.Name = "MultilineCheckBox"
        Me.MultilineCheckBox.Size = New System.Drawing.Size(91, 17)
        Me.MultilineCheckBox.TabIndex = 64
        Me.MultilineCheckBox.Text = "Linea Multiple"
        Me.MultilineCheckBox.UseVisualStyleBackColor = True
        '
        'ShowDiscountCheckBox
        '
        Me.ShowDiscountCheckBox.AutoSize = True
        Me.ShowDiscountCheckBox.Location = New System.Drawing.Point(229, 397)
        Me.ShowDiscountCheckBox.Name = "VerDtoCheckBox"
        Me.ShowDiscountCheckBox.Size = New System.Drawing.Size(43, 17)
        Me.ShowDiscountCheckBox.TabIndex = 65
        Me.ShowDiscountCheckBox.Text = "Dto"
        Me.ShowDiscountCheckBox.UseVisualStyleBackColor = True
        '
        'ShowSubmesaCheckBox
        '
        Me.ShowSubmesaCheckBox.AutoSize = True
        Me.ShowSubmesaCheckBox.Location = New System.Drawing.Point(229, 467)
        Me.ShowSubmesaCheckBox.Name = "VerSubmesaCheckBox"
        Me.ShowSubmesaCheckBox.Size = New System.Drawing.Size(70, 17)
        Me.ShowSubmesaCheckBox.TabIndex = 66
        Me.ShowSubmesaCheckBox.Text = "Submesa"
        Me.ShowSubmesaCheckBox.UseVisualStyleBackColor = True
        '
        'ShowHeaderCheckBox
        '
        Me.ShowHeaderCheckBox.AutoSize = True
        Me.ShowHeaderCheckBox.Location = New System.Drawing.Point(229, 322)
        Me.ShowHeaderCheckBox.Name = "CabeceraVisibleCheckBox"
        Me.ShowHeaderCheckBox.Size = New System.Drawing.Size(110, 17)
        Me.ShowHeaderCheckBox.TabIndex = 67
        Me.ShowHeaderCheckBox.Text = "Mostrar Cabecera"
        Me.ShowHeaderCheckBox.UseVisualStyleBackColor = True
        '
        'FormsActivateButton
        '
        Me.FormsActivateButton.Location = New System.Drawing.Point(864, 12)
        Me.FormsActivateButton.Name = "Button5"
        Me.FormsActivateButton.Size = New System.Drawing.Size(165, 89)
        Me.FormsActivateButton.TabIndex = 68
        Me.FormsActivateButton.Text = "pruebas forms activate"
        Me.FormsActivateButton.UseVisualStyleBackColor = True
        '
        'CommandLayoutForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1199, 534)
        Me.Controls.Add(Me.FormsActivateButton)
        Me.Controls.Add(Me.ShowHeaderCheckBox)
        Me.Controls.Add(Me.ShowSubmesaCheckBox)
        Me.Controls.Add(Me.ShowDiscountCheckBox)
        Me.Controls.Add(Me.MultilineCheckBox)
        Me.Controls.Add(Me.ShowLevelCheckBox)
        Me.Controls.Add(Me.ColumnsLabel)
        Me.Controls.Add(Me.ShowEmployeeCheckBox)
        Me.Controls.Add(Me.ShowSupplementsCheckBox)
        Me.Controls.Add(Me.GroupingCheckBox)
        Me.Controls.Add(Me.CommandConfigButton)
        Me.Controls.Add(Me.FontSizeTrackBar)
        Me.Controls.Add(Me.PreviewPanel)
        Me.Controls.Add(Me.Transaction2Button)
        Me.Controls.Add(Me.SyncButton)
        Me.Controls.Add(Me.HelloWorldButton)
        Me.Controls.Add(Me.TpvpcButton)
        Me.Controls.Add(Me.CommandListBox)
        Me.Controls.Add(Me.ConfigSyncButton)
        Me.Name = "FormPruebas_Garrovex"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FormPruebas_Garrovex"
        Me.PreviewPanel.ResumeLayout(False)
        Me.CommandsPanel.ResumeLayout(False)
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel.ResumeLayout(False)
        CType(Me.FontSizeTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ConfigSyncButton As System.Windows.Forms.Button
    Friend WithEvents CommandListBox As System.Windows.Forms.ListBox
    Friend WithEvents TpvpcButton As System.Windows.Forms.Button
    Friend WithEvents HelloWorldButton As System.Windows.Forms.Button
    Friend WithEvents SyncButton As System.Windows.Forms.Button
    Friend WithEvents Transaction2Button As System.Windows.Forms.Button
    Friend WithEvents PreviewPanel As System.Windows.Forms.Panel
    Friend WithEvents CommandsPanel As System.Windows.Forms.Panel
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents FontSizeTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents CommandConfigButton As System.Windows.Forms.Button
    Friend WithEvents GroupingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents SurchargePanel As System.Windows.Forms.Panel
    Friend WithEvents ReturnOptionLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents DiscountPanel As System.Windows.Forms.Panel
    Friend WithEvents SalesModePanel As System.Windows.Forms.Panel
    Friend WithEvents TipPanel As System.Windows.Forms.Panel
    Friend WithEvents CustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents ShowSupplementsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShowEmployeeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ColumnsLabel As System.Windows.Forms.Label
    Friend WithEvents ShowLevelCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MultilineCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShowDiscountCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShowSubmesaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShowHeaderCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CommandsDataSet As CapaDatos.DsComandas
    Friend WithEvents CommandsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FormsActivateButton As System.Windows.Forms.Button
End Class
