<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VendingOrderForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Comandas_Lineas", -1)
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Sin_Dto_Linea")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Pct")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2_Pct")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Importe")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2_Importe")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_De_Pct")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento_Principal")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Modificada")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Display")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_IVA")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Invitacion")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Apertura_Auto")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Pax_Auto")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Personal")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Regalo")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Feliz")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Manual")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Manual")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dos_Por_Uno")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrada")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("No_Imprimir_Ticket_Si_Valor_Cero")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Modificable")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Confir_Peso_Importe")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("No_Avisar_Si_Precio_O_Unid_Cero")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Teorico_Venta")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Sin_Invita")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento_Sin_Invita")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Pct_Sin_Invita")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Importe_Sin_Invita")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Aux_Combinado")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Base")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Auxiliar")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento_Aux_Combinado")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento_Principal_Aux_Combinado")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Teor_Base_Comb")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Teor_Aux_Comb")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC_Base_Combinado")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC_Base_Combinado")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC_Aux_Combinado")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC_Aux_Combinado")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Proporcion")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Venta1")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Venta2")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Venta3")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Agrupacion_General")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Aux")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_Impresion")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Desglose")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Desglose")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Desglose_Mitad2")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Mitad2")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mitad_Base_Comun")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_PLU")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Por_x_Importe")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Regalar_x_Puntos")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Puntos_Linea")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Regalo")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Regalo_Suplemento")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Puntos_Regalo")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Listada_Slip")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Creada_Handy")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VieneDeLaDivision")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VieneDeLaSeparacion")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Rectificada")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Vip")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Oferta")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Oferta_Tda")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Oferta_Tda_Aplicada")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Articulo_Oferta_Tda")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descrip_Oferta_Tda")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Sin_Oferta_Tda")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Pct_Sin_Oferta_Tda")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_Importe_Sin_Oferta_Tda")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1_De_Pct_Sin_Oferta_Tda")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Oferta")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Encargo")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_De_Peso")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tara")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tara_Predefinida")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RelacionesPublicas")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Consumicion")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio_Cons")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Consumicion")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Guardarropa")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Percha")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Bono")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Bono")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Elemento_Bono")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Producto_Servicio")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Recarga")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recarga_HistTerm")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recarga_HistNum")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyC")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD1")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCNombre_D1")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCDescripcion_D1")
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD2")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCNombre_D2")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCDescripcion_D2")
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD3")
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCNombre_D3")
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCDescripcion_D3")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Rebajas")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada")
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Activa")
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Balanza_Fichero")
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Obligatoriedad_Menu")
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Transaccion_Balanza")
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Descuento")
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal_Destino_Separacion")
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo_Invitacion")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Proporcion")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TextoOfertaEnDescripcion")
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Vending")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Jalsavelnda")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peso_Aproximado")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Weblink")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Submesa")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EmpleadoQueEfectuaLaInvitacion")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LinMenuSupSeparadosAuto")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_Comentarios_Comandas_Lineas")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_Fastfood_Comandas_Lineas")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_LotesNSerie_Comandas_Lineas")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_Menus_Comandas_Lineas")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_Packs_Comandas_Lineas")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_Suplementos_Comandas_Lineas")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Comandas_Tratamientos_Comandas_Lineas")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioAlfa", 0)
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DtoAlfa", 1)
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalAlfa", 2)
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SupleAlfa", 3)
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrecioVending", 4)
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImgDesglose", 5)
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Comentarios_Comandas_Lineas", 0)
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Desglose")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Desglose")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Fastfood_Comandas_Lineas", 0)
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mitad")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_fijo")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_LotesNSerie_Comandas_Lineas", 0)
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Menus_Comandas_Lineas", 0)
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IndexGrupo")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Aux")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_Impresion")
        Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn230 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridColumn231 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Packs_Comandas_Lineas", 0)
        Dim UltraGridColumn232 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn233 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn234 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn235 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn236 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn237 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn238 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Grupo")
        Dim UltraGridColumn239 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn240 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn241 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn242 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn243 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento")
        Dim UltraGridColumn244 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn245 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SumarPrecio")
        Dim UltraGridColumn246 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn247 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn248 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn249 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
        Dim UltraGridColumn250 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridColumn251 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn252 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Suplementos_Comandas_Lineas", 0)
        Dim UltraGridColumn253 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn254 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn257 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comandas")
        Dim UltraGridColumn258 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Desglose")
        Dim UltraGridColumn259 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Desglose")
        Dim UltraGridColumn260 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn261 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn262 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn263 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn264 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn265 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn266 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento")
        Dim UltraGridColumn267 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento_Principal")
        Dim UltraGridColumn268 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Modificada")
        Dim UltraGridColumn269 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
        Dim UltraGridColumn270 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Display")
        Dim UltraGridColumn271 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridColumn272 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_IVA")
        Dim UltraGridColumn273 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA")
        Dim UltraGridColumn274 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Invitacion")
        Dim UltraGridColumn275 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Personal")
        Dim UltraGridColumn276 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Regalo")
        Dim UltraGridColumn277 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Teorico_Venta")
        Dim UltraGridColumn278 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Sin_Invita")
        Dim UltraGridColumn279 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PMC")
        Dim UltraGridColumn280 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UPC")
        Dim UltraGridColumn281 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn282 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Proporcion")
        Dim UltraGridColumn283 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion")
        Dim UltraGridColumn284 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Aux")
        Dim UltraGridColumn285 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_Impresion")
        Dim UltraGridColumn286 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Impre_Cocina")
        Dim UltraGridColumn287 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Suplemento_De_Menu")
        Dim UltraGridColumn288 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Regalo")
        Dim UltraGridColumn289 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Vip")
        Dim UltraGridColumn290 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GUID_Item")
        Dim UltraGridColumn291 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Proporcion")
        Dim UltraGridColumn292 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn293 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim UltraGridBand12 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Comandas_Tratamientos_Comandas_Lineas", 0)
        Dim UltraGridColumn294 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn295 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn296 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn297 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn298 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn299 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn300 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn301 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn302 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn303 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn304 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn305 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn306 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn307 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.MainLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.InfoPanel = New System.Windows.Forms.Panel()
        Me.EqualsLabel = New System.Windows.Forms.Label()
        Me.EditIconPicture = New System.Windows.Forms.PictureBox()
        Me.EditInfoLabel = New System.Windows.Forms.Label()
        Me.TopFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.BannerPicture = New System.Windows.Forms.PictureBox()
        Me.LeftPanel = New System.Windows.Forms.Panel()
        Me.ModifyHintLabel = New System.Windows.Forms.Label()
        Me.ScrollUpButton = New CapaUtil.BotonTextoImagen()
        Me.LinesGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.CalcManager = New Infragistics.Win.UltraWinCalcManager.UltraCalcManager(Me.components)
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New CapaDatos.DsComandas()
        Me.ScrollDownButton = New CapaUtil.BotonTextoImagen()
        Me.TotalLabel = New CapaUtil.LabelTotalVending()
        Me.TotalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlusPanel = New CapaUtil.ContenedorPlusVendingVer34()
        Me.DepartmentsPanel = New CapaUtil.ContenedorDepartamentosVendingVer34()
        Me.ButtonsPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.ExitButton = New CapaUtil.BotonTextoImagen()
        Me.PayButton = New CapaUtil.BotonTextoImagen()
        Me.EraseButton = New CapaUtil.BotonTextoImagen()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.HelpLabel = New System.Windows.Forms.Label()
        Me.CancelTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ScrollTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LineOptions = New CapaUtil.OpcionesLineaGridVending()
        Me.MainLayout.SuspendLayout()
        Me.InfoPanel.SuspendLayout()
        CType(Me.EditIconPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopFlowPanel.SuspendLayout()
        CType(Me.BannerPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LeftPanel.SuspendLayout()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainLayout
        '
        Me.MainLayout.BackColor = System.Drawing.Color.Transparent
        Me.MainLayout.ColumnCount = 3
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 287.0!))
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
        Me.MainLayout.Controls.Add(Me.InfoPanel, 0, 0)
        Me.MainLayout.Controls.Add(Me.TopFlowPanel, 1, 0)
        Me.MainLayout.Controls.Add(Me.LeftPanel, 0, 1)
        Me.MainLayout.Controls.Add(Me.TotalLabel, 0, 5)
        Me.MainLayout.Controls.Add(Me.PlusPanel, 1, 1)
        Me.MainLayout.Controls.Add(Me.DepartmentsPanel, 2, 1)
        Me.MainLayout.Controls.Add(Me.ButtonsPanel, 1, 5)
        Me.MainLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayout.Location = New System.Drawing.Point(0, 0)
        Me.MainLayout.Name = "TableLayoutPanel1"
        Me.MainLayout.RowCount = 6
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.237225!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.064015!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.63474!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.064015!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.MainLayout.Size = New System.Drawing.Size(1080, 1024)
        Me.MainLayout.TabIndex = 2
        '
        'InfoPanel
        '
        Me.InfoPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InfoPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPanel.Controls.Add(Me.EqualsLabel)
        Me.InfoPanel.Controls.Add(Me.EditIconPicture)
        Me.InfoPanel.Controls.Add(Me.EditInfoLabel)
        Me.InfoPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfoPanel.Location = New System.Drawing.Point(3, 3)
        Me.InfoPanel.Name = "PanelInfoEditarSuplementos"
        Me.InfoPanel.Size = New System.Drawing.Size(281, 76)
        Me.InfoPanel.TabIndex = 484
        '
        'EqualsLabel
        '
        Me.EqualsLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EqualsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqualsLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.EqualsLabel.Location = New System.Drawing.Point(43, 4)
        Me.EqualsLabel.Name = "Label4"
        Me.EqualsLabel.Size = New System.Drawing.Size(10, 65)
        Me.EqualsLabel.TabIndex = 480
        Me.EqualsLabel.Text = "="
        Me.EqualsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EditIconPicture
        '
        Me.EditIconPicture.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EditIconPicture.Image = My.Resources.Resources.Image31
        Me.EditIconPicture.Location = New System.Drawing.Point(4, 4)
        Me.EditIconPicture.Name = "PictureBox1"
        Me.EditIconPicture.Size = New System.Drawing.Size(38, 65)
        Me.EditIconPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.EditIconPicture.TabIndex = 479
        Me.EditIconPicture.TabStop = False
        '
        'EditInfoLabel
        '
        Me.EditInfoLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EditInfoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditInfoLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.EditInfoLabel.Location = New System.Drawing.Point(57, 4)
        Me.EditInfoLabel.Name = "LblInfoEditarSuplementos"
        Me.EditInfoLabel.Size = New System.Drawing.Size(217, 65)
        Me.EditInfoLabel.TabIndex = 478
        Me.EditInfoLabel.Text = "ARTÍCULO MODIFICABLE"
        Me.EditInfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TopFlowPanel
        '
        Me.MainLayout.SetColumnSpan(Me.TopFlowPanel, 2)
        Me.TopFlowPanel.Controls.Add(Me.BannerPicture)
        Me.TopFlowPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TopFlowPanel.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.TopFlowPanel.Location = New System.Drawing.Point(290, 3)
        Me.TopFlowPanel.Name = "FlowLayoutPanelSuperior"
        Me.TopFlowPanel.Size = New System.Drawing.Size(787, 76)
        Me.TopFlowPanel.TabIndex = 25
        '
        'BannerPicture
        '
        Me.BannerPicture.BackColor = System.Drawing.Color.Maroon
        Me.BannerPicture.Location = New System.Drawing.Point(-16, 3)
        Me.BannerPicture.Name = "BannerPublicidad"
        Me.BannerPicture.Size = New System.Drawing.Size(800, 65)
        Me.BannerPicture.TabIndex = 0
        Me.BannerPicture.TabStop = False
        Me.BannerPicture.Visible = False
        '
        'LeftPanel
        '
        Me.LeftPanel.Controls.Add(Me.ModifyHintLabel)
        Me.LeftPanel.Controls.Add(Me.ScrollUpButton)
        Me.LeftPanel.Controls.Add(Me.LinesGrid)
        Me.LeftPanel.Controls.Add(Me.ScrollDownButton)
        Me.LeftPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftPanel.Location = New System.Drawing.Point(3, 85)
        Me.LeftPanel.Name = "Panel1"
        Me.MainLayout.SetRowSpan(Me.LeftPanel, 4)
        Me.LeftPanel.Size = New System.Drawing.Size(281, 839)
        Me.LeftPanel.TabIndex = 2
        '
        'ModifyHintLabel
        '
        Me.ModifyHintLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ModifyHintLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ModifyHintLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ModifyHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ModifyHintLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ModifyHintLabel.Location = New System.Drawing.Point(0, 0)
        Me.ModifyHintLabel.Margin = New System.Windows.Forms.Padding(3, 6, 3, 10)
        Me.ModifyHintLabel.Name = "LblInfoModificarComanda"
        Me.ModifyHintLabel.Size = New System.Drawing.Size(281, 66)
        Me.ModifyHintLabel.TabIndex = 24
        Me.ModifyHintLabel.Text = "PARA MODIFICAR UN ELEMENTO DEL PEDIDO PULSE SOBRE LA LÍNEA DE LA COMANDA"
        Me.ModifyHintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ScrollUpButton
        '
        Me.ScrollUpButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScrollUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollUpButton.Borde = True
        Me.ScrollUpButton.ColorBorde = System.Drawing.Color.Black
        Me.ScrollUpButton.ColorBordeOle = 0
        Me.ScrollUpButton.ColorBoton = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.ScrollUpButton.ColorBotonOle = 3396351
        Me.ScrollUpButton.ColorBotonPulsado = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ScrollUpButton.ColorBotonPulsadoOle = 112895
        Me.ScrollUpButton.ColorGradienteAngulo = 90.0!
        Me.ScrollUpButton.Enabled = False
        Me.ScrollUpButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollUpButton.ForeColorOle = -2147483630
        Me.ScrollUpButton.Imagen = My.Resources.Resources.Image34
        Me.ScrollUpButton.ImagenDefault = Nothing
        Me.ScrollUpButton.ImagenEscala = 1.0!
        Me.ScrollUpButton.Location = New System.Drawing.Point(0, 69)
        Me.ScrollUpButton.Margin = New System.Windows.Forms.Padding(0)
        Me.ScrollUpButton.Name = "BtnScrollArriba"
        Me.ScrollUpButton.Pulsado = False
        Me.ScrollUpButton.RadioEsquinas = 16
        Me.ScrollUpButton.Reflejo = False
        Me.ScrollUpButton.ReflejoAlto = 0.333!
        Me.ScrollUpButton.ReflejoAncho = 4.0!
        Me.ScrollUpButton.ReflejoAngulo = 135.0!
        Me.ScrollUpButton.ReflejoOpacidad = 0.333!
        Me.ScrollUpButton.Size = New System.Drawing.Size(281, 51)
        Me.ScrollUpButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ScrollUpButton.SombraTexto = False
        Me.ScrollUpButton.TabIndex = 21
        Me.ScrollUpButton.TipoBoton = 2
        '
        'LinesGrid
        '
        Me.LinesGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinesGrid.CalcManager = Me.CalcManager
        Me.LinesGrid.DataSource = Me.LinesBindingSource
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LinesGrid.DisplayLayout.AddNewBox.Appearance = Appearance5
        Me.LinesGrid.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance6.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance6.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.LinesGrid.DisplayLayout.AddNewBox.ButtonAppearance = Appearance6
        Me.LinesGrid.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LinesGrid.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextTrimming = Infragistics.Win.TextTrimming.None
        Me.LinesGrid.DisplayLayout.Appearance = Appearance10
        UltraGridBand3.ColHeadersVisible = False
        UltraGridColumn15.Header.VisiblePosition = 0
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.Header.VisiblePosition = 1
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.Header.VisiblePosition = 2
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 3
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 4
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 5
        UltraGridColumn20.Hidden = True
        Appearance13.FontData.SizeInPoints = 14.0!
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn21.CellAppearance = Appearance13
        Appearance14.FontData.SizeInPoints = 14.0!
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn21.Header.Appearance = Appearance14
        UltraGridColumn21.Header.VisiblePosition = 7
        UltraGridColumn21.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn21.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn21.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(214, 27)
        UltraGridColumn21.RowLayoutColumnInfo.SpanX = 9
        UltraGridColumn21.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn21.Width = 80
        Appearance22.TextHAlign = Infragistics.Win.HAlign.Right
        Appearance22.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraGridColumn22.CellAppearance = Appearance22
        UltraGridColumn22.Format = "##x"
        UltraGridColumn22.Header.Caption = "Uds"
        UltraGridColumn22.Header.VisiblePosition = 6
        UltraGridColumn22.MaskInput = "nn"
        UltraGridColumn22.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn22.RowLayoutColumnInfo.OriginY = 1
        UltraGridColumn22.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(48, 0)
        UltraGridColumn22.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn22.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn22.Width = 40
        Appearance23.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridColumn23.CellAppearance = Appearance23
        UltraGridColumn23.Format = "##0.00"
        UltraGridColumn23.Header.VisiblePosition = 8
        UltraGridColumn23.Hidden = True
        UltraGridColumn23.MaskInput = "{double:-3.2}"
        UltraGridColumn23.RowLayoutColumnInfo.OriginX = 3
        UltraGridColumn23.RowLayoutColumnInfo.OriginY = 1
        UltraGridColumn23.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(57, 34)
        UltraGridColumn23.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn23.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn23.Width = 45
        Appearance24.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn24.CellAppearance = Appearance24
        UltraGridColumn24.Format = "##0.00;-##0.00;#"
        UltraGridColumn24.Header.VisiblePosition = 9
        UltraGridColumn24.Hidden = True
        UltraGridColumn24.MaskInput = "{double:-3.2}"
        UltraGridColumn24.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.Left
        UltraGridColumn24.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn24.RowLayoutColumnInfo.OriginY = 1
        UltraGridColumn24.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(62, 34)
        UltraGridColumn24.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn24.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn24.Width = 44
        UltraGridColumn25.Header.VisiblePosition = 10
        UltraGridColumn25.Hidden = True
        Appearance25.FontData.SizeInPoints = 10.0!
        Appearance25.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraGridColumn26.CellAppearance = Appearance25
        UltraGridColumn26.Format = "-##\%; ; "
        UltraGridColumn26.Header.VisiblePosition = 11
        UltraGridColumn26.MaskInput = ""
        UltraGridColumn26.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn26.RowLayoutColumnInfo.OriginY = 1
        UltraGridColumn26.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(48, 0)
        UltraGridColumn26.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn26.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn27.Header.VisiblePosition = 12
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 13
        UltraGridColumn28.Hidden = True
        UltraGridColumn28.MaskInput = "{double:-10.2}"
        UltraGridColumn28.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn28.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn28.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(53, 0)
        UltraGridColumn28.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn28.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn28.Width = 73
        UltraGridColumn29.Header.VisiblePosition = 14
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 15
        UltraGridColumn30.Hidden = True
        Appearance26.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance26.TextTrimming = Infragistics.Win.TextTrimming.None
        Appearance26.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraGridColumn31.CellAppearance = Appearance26
        UltraGridColumn31.Format = "0.00"
        UltraGridColumn31.Header.VisiblePosition = 16
        UltraGridColumn31.MaskInput = "{double:3.2}"
        UltraGridColumn31.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn31.RowLayoutColumnInfo.OriginY = 1
        UltraGridColumn31.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(76, 0)
        UltraGridColumn31.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn31.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn31.Width = 44
        UltraGridColumn32.Header.VisiblePosition = 17
        UltraGridColumn32.Hidden = True
        UltraGridColumn33.Header.VisiblePosition = 18
        UltraGridColumn33.Hidden = True
        UltraGridColumn34.Header.VisiblePosition = 19
        UltraGridColumn34.Hidden = True
        UltraGridColumn35.Header.VisiblePosition = 20
        UltraGridColumn35.Hidden = True
        UltraGridColumn36.Header.VisiblePosition = 21
        UltraGridColumn36.Hidden = True
        UltraGridColumn37.Header.VisiblePosition = 22
        UltraGridColumn37.Hidden = True
        UltraGridColumn38.Header.VisiblePosition = 23
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.Header.VisiblePosition = 24
        UltraGridColumn39.Hidden = True
        UltraGridColumn40.Header.VisiblePosition = 25
        UltraGridColumn40.Hidden = True
        UltraGridColumn41.Header.VisiblePosition = 26
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.Header.VisiblePosition = 27
        UltraGridColumn42.Hidden = True
        UltraGridColumn43.Header.VisiblePosition = 28
        UltraGridColumn43.Hidden = True
        UltraGridColumn44.Header.VisiblePosition = 29
        UltraGridColumn44.Hidden = True
        UltraGridColumn45.Header.VisiblePosition = 30
        UltraGridColumn45.Hidden = True
        UltraGridColumn46.Header.VisiblePosition = 31
        UltraGridColumn46.Hidden = True
        UltraGridColumn47.Header.VisiblePosition = 32
        UltraGridColumn47.Hidden = True
        UltraGridColumn48.Header.VisiblePosition = 33
        UltraGridColumn48.Hidden = True
        UltraGridColumn49.Header.VisiblePosition = 34
        UltraGridColumn49.Hidden = True
        UltraGridColumn50.Header.VisiblePosition = 35
        UltraGridColumn50.Hidden = True
        UltraGridColumn51.Header.VisiblePosition = 36
        UltraGridColumn51.Hidden = True
        UltraGridColumn52.Header.VisiblePosition = 37
        UltraGridColumn52.Hidden = True
        UltraGridColumn53.Header.VisiblePosition = 38
        UltraGridColumn53.Hidden = True
        UltraGridColumn54.Header.VisiblePosition = 39
        UltraGridColumn54.Hidden = True
        UltraGridColumn55.Header.VisiblePosition = 40
        UltraGridColumn55.Hidden = True
        UltraGridColumn56.Header.VisiblePosition = 41
        UltraGridColumn56.Hidden = True
        UltraGridColumn57.Header.VisiblePosition = 42
        UltraGridColumn57.Hidden = True
        UltraGridColumn58.Header.VisiblePosition = 43
        UltraGridColumn58.Hidden = True
        UltraGridColumn59.Header.VisiblePosition = 44
        UltraGridColumn59.Hidden = True
        UltraGridColumn60.Header.VisiblePosition = 45
        UltraGridColumn60.Hidden = True
        UltraGridColumn61.Header.VisiblePosition = 46
        UltraGridColumn61.Hidden = True
        UltraGridColumn62.Header.VisiblePosition = 47
        UltraGridColumn62.Hidden = True
        UltraGridColumn63.Header.VisiblePosition = 48
        UltraGridColumn63.Hidden = True
        UltraGridColumn64.Header.VisiblePosition = 49
        UltraGridColumn64.Hidden = True
        UltraGridColumn65.Header.VisiblePosition = 50
        UltraGridColumn65.Hidden = True
        UltraGridColumn66.Header.VisiblePosition = 51
        UltraGridColumn66.Hidden = True
        UltraGridColumn67.Header.VisiblePosition = 52
        UltraGridColumn67.Hidden = True
        UltraGridColumn68.Header.VisiblePosition = 53
        UltraGridColumn68.Hidden = True
        UltraGridColumn69.Header.VisiblePosition = 54
        UltraGridColumn69.Hidden = True
        UltraGridColumn70.Header.VisiblePosition = 55
        UltraGridColumn70.Hidden = True
        UltraGridColumn71.Header.VisiblePosition = 56
        UltraGridColumn71.Hidden = True
        UltraGridColumn72.Header.VisiblePosition = 57
        UltraGridColumn72.Hidden = True
        UltraGridColumn73.Header.VisiblePosition = 58
        UltraGridColumn73.Hidden = True
        UltraGridColumn74.Header.VisiblePosition = 59
        UltraGridColumn74.Hidden = True
        UltraGridColumn75.Header.VisiblePosition = 60
        UltraGridColumn75.Hidden = True
        UltraGridColumn76.Header.VisiblePosition = 61
        UltraGridColumn76.Hidden = True
        UltraGridColumn77.Header.VisiblePosition = 62
        UltraGridColumn77.Hidden = True
        UltraGridColumn78.Header.VisiblePosition = 63
        UltraGridColumn78.Hidden = True
        UltraGridColumn79.Header.VisiblePosition = 64
        UltraGridColumn79.Hidden = True
        UltraGridColumn80.Header.VisiblePosition = 65
        UltraGridColumn80.Hidden = True
        UltraGridColumn81.Header.VisiblePosition = 66
        UltraGridColumn81.Hidden = True
        UltraGridColumn82.Header.VisiblePosition = 67
        UltraGridColumn82.Hidden = True
        UltraGridColumn83.Header.VisiblePosition = 68
        UltraGridColumn83.Hidden = True
        UltraGridColumn84.Header.VisiblePosition = 69
        UltraGridColumn84.Hidden = True
        UltraGridColumn85.Header.VisiblePosition = 70
        UltraGridColumn85.Hidden = True
        UltraGridColumn86.Header.VisiblePosition = 71
        UltraGridColumn86.Hidden = True
        UltraGridColumn87.Header.VisiblePosition = 72
        UltraGridColumn87.Hidden = True
        UltraGridColumn88.Header.VisiblePosition = 73
        UltraGridColumn88.Hidden = True
        UltraGridColumn89.Header.VisiblePosition = 74
        UltraGridColumn89.Hidden = True
        UltraGridColumn90.Header.VisiblePosition = 75
        UltraGridColumn90.Hidden = True
        UltraGridColumn91.Header.VisiblePosition = 76
        UltraGridColumn91.Hidden = True
        UltraGridColumn92.Header.VisiblePosition = 77
        UltraGridColumn92.Hidden = True
        UltraGridColumn93.Header.VisiblePosition = 78
        UltraGridColumn93.Hidden = True
        UltraGridColumn94.Header.VisiblePosition = 79
        UltraGridColumn94.Hidden = True
        UltraGridColumn95.Header.VisiblePosition = 80
        UltraGridColumn95.Hidden = True
        UltraGridColumn96.Header.VisiblePosition = 81
        UltraGridColumn96.Hidden = True
        UltraGridColumn97.Header.VisiblePosition = 82
        UltraGridColumn97.Hidden = True
        UltraGridColumn98.Header.VisiblePosition = 83
        UltraGridColumn98.Hidden = True
        UltraGridColumn99.Header.VisiblePosition = 84
        UltraGridColumn99.Hidden = True
        UltraGridColumn100.Header.VisiblePosition = 85
        UltraGridColumn100.Hidden = True
        UltraGridColumn101.Header.VisiblePosition = 86
        UltraGridColumn101.Hidden = True
        UltraGridColumn102.Header.VisiblePosition = 87
        UltraGridColumn102.Hidden = True
        UltraGridColumn103.Header.VisiblePosition = 88
        UltraGridColumn103.Hidden = True
        UltraGridColumn104.Header.VisiblePosition = 89
        UltraGridColumn104.Hidden = True
        UltraGridColumn105.Header.VisiblePosition = 90
        UltraGridColumn105.Hidden = True
        UltraGridColumn106.Header.VisiblePosition = 91
        UltraGridColumn106.Hidden = True
        UltraGridColumn107.Header.VisiblePosition = 92
        UltraGridColumn107.Hidden = True
        UltraGridColumn108.Header.VisiblePosition = 93
        UltraGridColumn108.Hidden = True
        UltraGridColumn109.Header.VisiblePosition = 94
        UltraGridColumn109.Hidden = True
        UltraGridColumn110.Header.VisiblePosition = 95
        UltraGridColumn110.Hidden = True
        UltraGridColumn111.Header.VisiblePosition = 96
        UltraGridColumn111.Hidden = True
        UltraGridColumn112.Header.VisiblePosition = 97
        UltraGridColumn112.Hidden = True
        UltraGridColumn113.Header.VisiblePosition = 98
        UltraGridColumn113.Hidden = True
        UltraGridColumn114.Header.VisiblePosition = 99
        UltraGridColumn114.Hidden = True
        UltraGridColumn115.Header.VisiblePosition = 100
        UltraGridColumn115.Hidden = True
        UltraGridColumn116.Header.VisiblePosition = 101
        UltraGridColumn116.Hidden = True
        UltraGridColumn117.Header.VisiblePosition = 102
        UltraGridColumn117.Hidden = True
        UltraGridColumn118.Header.VisiblePosition = 103
        UltraGridColumn118.Hidden = True
        UltraGridColumn119.Header.VisiblePosition = 104
        UltraGridColumn119.Hidden = True
        UltraGridColumn120.Header.VisiblePosition = 105
        UltraGridColumn120.Hidden = True
        UltraGridColumn121.Header.VisiblePosition = 106
        UltraGridColumn121.Hidden = True
        UltraGridColumn122.Header.VisiblePosition = 107
        UltraGridColumn122.Hidden = True
        UltraGridColumn123.Header.VisiblePosition = 108
        UltraGridColumn123.Hidden = True
        UltraGridColumn124.Header.VisiblePosition = 109
        UltraGridColumn124.Hidden = True
        UltraGridColumn125.Header.VisiblePosition = 110
        UltraGridColumn125.Hidden = True
        UltraGridColumn126.Header.VisiblePosition = 111
        UltraGridColumn126.Hidden = True
        UltraGridColumn127.Header.VisiblePosition = 112
        UltraGridColumn127.Hidden = True
        UltraGridColumn128.Header.VisiblePosition = 113
        UltraGridColumn128.Hidden = True
        UltraGridColumn129.Header.VisiblePosition = 114
        UltraGridColumn129.Hidden = True
        UltraGridColumn130.Header.VisiblePosition = 115
        UltraGridColumn130.Hidden = True
        UltraGridColumn131.Header.VisiblePosition = 116
        UltraGridColumn131.Hidden = True
        UltraGridColumn132.Header.VisiblePosition = 117
        UltraGridColumn132.Hidden = True
        UltraGridColumn133.Header.VisiblePosition = 118
        UltraGridColumn133.Hidden = True
        UltraGridColumn134.Header.VisiblePosition = 119
        UltraGridColumn134.Hidden = True
        UltraGridColumn135.Header.VisiblePosition = 120
        UltraGridColumn135.Hidden = True
        UltraGridColumn136.Header.VisiblePosition = 121
        UltraGridColumn136.Hidden = True
        UltraGridColumn137.Header.VisiblePosition = 122
        UltraGridColumn137.Hidden = True
        UltraGridColumn138.Header.VisiblePosition = 123
        UltraGridColumn138.Hidden = True
        UltraGridColumn139.Header.VisiblePosition = 124
        UltraGridColumn139.Hidden = True
        UltraGridColumn140.Header.VisiblePosition = 125
        UltraGridColumn140.Hidden = True
        UltraGridColumn141.Header.VisiblePosition = 126
        UltraGridColumn141.Hidden = True
        UltraGridColumn142.Header.VisiblePosition = 127
        UltraGridColumn142.Hidden = True
        UltraGridColumn143.Header.VisiblePosition = 128
        UltraGridColumn143.Hidden = True
        UltraGridColumn144.Header.VisiblePosition = 129
        UltraGridColumn144.Hidden = True
        UltraGridColumn145.Header.VisiblePosition = 130
        UltraGridColumn145.Hidden = True
        UltraGridColumn146.Header.VisiblePosition = 131
        UltraGridColumn146.Hidden = True
        UltraGridColumn147.Header.VisiblePosition = 132
        UltraGridColumn147.Hidden = True
        UltraGridColumn148.Header.VisiblePosition = 133
        UltraGridColumn148.Hidden = True
        UltraGridColumn149.Header.VisiblePosition = 134
        UltraGridColumn149.Hidden = True
        UltraGridColumn150.Header.VisiblePosition = 136
        UltraGridColumn150.Hidden = True
        UltraGridColumn151.Header.VisiblePosition = 142
        UltraGridColumn151.Hidden = True
        UltraGridColumn152.Header.VisiblePosition = 137
        UltraGridColumn152.Hidden = True
        UltraGridColumn153.Header.VisiblePosition = 138
        UltraGridColumn153.Hidden = True
        UltraGridColumn154.Header.VisiblePosition = 139
        UltraGridColumn154.Hidden = True
        UltraGridColumn155.Header.VisiblePosition = 140
        UltraGridColumn155.Hidden = True
        UltraGridColumn156.Header.VisiblePosition = 146
        UltraGridColumn156.Hidden = True
        UltraGridColumn157.Header.VisiblePosition = 143
        UltraGridColumn158.Header.VisiblePosition = 144
        UltraGridColumn159.Header.VisiblePosition = 145
        UltraGridColumn160.Header.VisiblePosition = 153
        UltraGridColumn160.Hidden = True
        UltraGridColumn161.Header.VisiblePosition = 154
        UltraGridColumn161.Hidden = True
        UltraGridColumn162.Header.VisiblePosition = 152
        UltraGridColumn163.Header.VisiblePosition = 149
        UltraGridColumn163.Hidden = True
        UltraGridColumn164.Header.VisiblePosition = 150
        UltraGridColumn165.Header.VisiblePosition = 151
        UltraGridColumn165.Hidden = True
        UltraGridColumn166.Header.VisiblePosition = 155
        UltraGridColumn166.Hidden = True
        UltraGridColumn167.Header.Caption = "Precio"
        UltraGridColumn167.Header.VisiblePosition = 135
        UltraGridColumn167.Hidden = True
        UltraGridColumn167.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn167.RowLayoutColumnInfo.OriginY = 1
        UltraGridColumn167.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(180, 45)
        UltraGridColumn167.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn167.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn167.Width = 60
        UltraGridColumn168.Header.Caption = "Dto."
        UltraGridColumn168.Header.VisiblePosition = 141
        UltraGridColumn168.Hidden = True
        UltraGridColumn168.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn168.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn168.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(61, 0)
        UltraGridColumn168.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn168.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn168.Width = 55
        UltraGridColumn169.Header.Caption = "Total"
        UltraGridColumn169.Header.VisiblePosition = 147
        UltraGridColumn169.Hidden = True
        UltraGridColumn169.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn169.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn169.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn169.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn169.Width = 66
        UltraGridColumn170.Header.Caption = "Supl."
        UltraGridColumn170.Header.VisiblePosition = 148
        UltraGridColumn170.Hidden = True
        UltraGridColumn170.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn170.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn170.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(70, 0)
        UltraGridColumn170.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn170.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn170.Width = 66
        Appearance28.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance28.TextVAlign = Infragistics.Win.VAlign.Middle
        UltraGridColumn171.CellAppearance = Appearance28
        UltraGridColumn171.DataType = GetType(Decimal)
        UltraGridColumn171.Format = "0.00"
        UltraGridColumn171.Formula = "[Precio] + [Suplemento] /[Unidades]"
        UltraGridColumn171.Header.VisiblePosition = 156
        UltraGridColumn171.MaskInput = ""
        UltraGridColumn171.RowLayoutColumnInfo.OriginX = 1
        UltraGridColumn171.RowLayoutColumnInfo.OriginY = 1
        UltraGridColumn171.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(76, 0)
        UltraGridColumn171.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn171.RowLayoutColumnInfo.SpanY = 1
        UltraGridColumn171.Width = 147
        UltraGridColumn172.DataType = GetType(System.Drawing.Bitmap)
        UltraGridColumn172.Header.VisiblePosition = 157
        UltraGridColumn172.RowLayoutColumnInfo.OriginX = 9
        UltraGridColumn172.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn172.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(41, 0)
        UltraGridColumn172.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn172.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn172.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Image
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172})
        UltraGridBand3.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand3.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand3.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand3.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand3.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand3.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand3.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand3.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand3.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.UseRowLayout = True
        UltraGridColumn173.Header.VisiblePosition = 0
        UltraGridColumn174.Header.VisiblePosition = 1
        UltraGridColumn175.Header.VisiblePosition = 2
        UltraGridColumn176.Header.VisiblePosition = 3
        UltraGridColumn177.Header.VisiblePosition = 4
        UltraGridColumn178.Header.VisiblePosition = 5
        UltraGridColumn179.Header.VisiblePosition = 6
        UltraGridColumn180.Header.VisiblePosition = 7
        UltraGridColumn181.Header.VisiblePosition = 8
        UltraGridColumn182.Header.VisiblePosition = 9
        UltraGridColumn183.Header.VisiblePosition = 10
        UltraGridColumn184.Header.VisiblePosition = 11
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184})
        UltraGridBand6.Hidden = True
        UltraGridBand6.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand6.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand6.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand6.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand6.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand6.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand6.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand6.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand6.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand6.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand6.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand6.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn185.Header.VisiblePosition = 0
        UltraGridColumn186.Header.VisiblePosition = 1
        UltraGridColumn187.Header.VisiblePosition = 2
        UltraGridColumn188.Header.VisiblePosition = 3
        UltraGridColumn189.Header.VisiblePosition = 4
        UltraGridColumn190.Header.VisiblePosition = 5
        UltraGridColumn191.Header.VisiblePosition = 6
        UltraGridColumn192.Header.VisiblePosition = 7
        UltraGridColumn193.Header.VisiblePosition = 8
        UltraGridColumn194.Header.VisiblePosition = 9
        UltraGridColumn195.Header.VisiblePosition = 10
        UltraGridColumn196.Header.VisiblePosition = 11
        UltraGridColumn197.Header.VisiblePosition = 12
        UltraGridColumn198.Header.VisiblePosition = 13
        UltraGridColumn199.Header.VisiblePosition = 14
        UltraGridColumn200.Header.VisiblePosition = 15
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200})
        UltraGridBand7.Hidden = True
        UltraGridBand7.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand7.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand7.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand7.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand7.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand7.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand7.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand7.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand7.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand7.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand7.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand7.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn201.Header.VisiblePosition = 0
        UltraGridColumn201.Hidden = True
        UltraGridColumn202.Header.VisiblePosition = 1
        UltraGridColumn202.Hidden = True
        UltraGridColumn203.Header.VisiblePosition = 2
        UltraGridColumn203.Hidden = True
        UltraGridColumn204.Header.VisiblePosition = 3
        UltraGridColumn204.Hidden = True
        UltraGridColumn205.Header.VisiblePosition = 4
        UltraGridColumn205.Hidden = True
        UltraGridColumn206.Header.VisiblePosition = 5
        UltraGridColumn206.Hidden = True
        UltraGridColumn207.Header.VisiblePosition = 6
        UltraGridColumn207.Hidden = True
        UltraGridColumn208.Header.VisiblePosition = 7
        UltraGridColumn208.Hidden = True
        UltraGridColumn209.Header.VisiblePosition = 8
        UltraGridColumn209.Hidden = True
        UltraGridColumn210.Header.VisiblePosition = 9
        UltraGridColumn210.Hidden = True
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn201, UltraGridColumn202, UltraGridColumn203, UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210})
        UltraGridBand8.Hidden = True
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
        UltraGridColumn221.Header.VisiblePosition = 10
        UltraGridColumn222.Header.VisiblePosition = 11
        UltraGridColumn223.Header.VisiblePosition = 12
        UltraGridColumn224.Header.VisiblePosition = 13
        UltraGridColumn225.Header.VisiblePosition = 14
        UltraGridColumn226.Header.VisiblePosition = 15
        UltraGridColumn227.Header.VisiblePosition = 16
        UltraGridColumn228.Header.VisiblePosition = 17
        UltraGridColumn229.Header.VisiblePosition = 18
        UltraGridColumn230.Header.VisiblePosition = 19
        UltraGridColumn231.Header.VisiblePosition = 20
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225, UltraGridColumn226, UltraGridColumn227, UltraGridColumn228, UltraGridColumn229, UltraGridColumn230, UltraGridColumn231})
        UltraGridBand9.Hidden = True
        UltraGridBand9.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand9.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand9.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand9.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand9.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand9.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand9.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand9.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand9.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand9.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand9.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand9.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn232.Header.VisiblePosition = 0
        UltraGridColumn232.Hidden = True
        UltraGridColumn233.Header.VisiblePosition = 1
        UltraGridColumn233.Hidden = True
        UltraGridColumn234.Header.VisiblePosition = 2
        UltraGridColumn234.Hidden = True
        UltraGridColumn235.Header.VisiblePosition = 3
        UltraGridColumn235.Hidden = True
        UltraGridColumn236.Header.VisiblePosition = 4
        UltraGridColumn236.Hidden = True
        UltraGridColumn237.Header.VisiblePosition = 5
        UltraGridColumn237.Hidden = True
        UltraGridColumn238.Header.VisiblePosition = 6
        UltraGridColumn238.Hidden = True
        UltraGridColumn239.Header.VisiblePosition = 7
        UltraGridColumn239.Hidden = True
        UltraGridColumn240.Header.VisiblePosition = 8
        UltraGridColumn240.Hidden = True
        UltraGridColumn241.Header.VisiblePosition = 9
        UltraGridColumn241.Hidden = True
        UltraGridColumn242.Header.VisiblePosition = 10
        UltraGridColumn242.Hidden = True
        UltraGridColumn243.Header.VisiblePosition = 11
        UltraGridColumn243.Hidden = True
        UltraGridColumn244.Header.VisiblePosition = 12
        UltraGridColumn244.Hidden = True
        UltraGridColumn245.Header.VisiblePosition = 13
        UltraGridColumn245.Hidden = True
        UltraGridColumn246.Header.VisiblePosition = 14
        UltraGridColumn246.Hidden = True
        UltraGridColumn247.Header.VisiblePosition = 15
        UltraGridColumn247.Hidden = True
        UltraGridColumn248.Header.VisiblePosition = 16
        UltraGridColumn248.Hidden = True
        UltraGridColumn249.Header.VisiblePosition = 17
        UltraGridColumn249.Hidden = True
        UltraGridColumn250.Header.VisiblePosition = 18
        UltraGridColumn250.Hidden = True
        UltraGridColumn251.Header.VisiblePosition = 19
        UltraGridColumn251.Hidden = True
        UltraGridColumn252.Header.VisiblePosition = 20
        UltraGridColumn252.Hidden = True
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn232, UltraGridColumn233, UltraGridColumn234, UltraGridColumn235, UltraGridColumn236, UltraGridColumn237, UltraGridColumn238, UltraGridColumn239, UltraGridColumn240, UltraGridColumn241, UltraGridColumn242, UltraGridColumn243, UltraGridColumn244, UltraGridColumn245, UltraGridColumn246, UltraGridColumn247, UltraGridColumn248, UltraGridColumn249, UltraGridColumn250, UltraGridColumn251, UltraGridColumn252})
        UltraGridBand10.Hidden = True
        UltraGridColumn253.Header.VisiblePosition = 0
        UltraGridColumn254.Header.VisiblePosition = 1
        UltraGridColumn255.Header.VisiblePosition = 2
        UltraGridColumn256.Header.VisiblePosition = 3
        UltraGridColumn257.Header.VisiblePosition = 4
        UltraGridColumn258.Header.VisiblePosition = 5
        UltraGridColumn259.Header.VisiblePosition = 30
        UltraGridColumn260.Header.VisiblePosition = 6
        UltraGridColumn261.Header.VisiblePosition = 7
        UltraGridColumn262.Header.VisiblePosition = 8
        UltraGridColumn263.Header.VisiblePosition = 9
        UltraGridColumn264.Header.VisiblePosition = 10
        UltraGridColumn265.Header.VisiblePosition = 11
        UltraGridColumn266.Header.VisiblePosition = 12
        UltraGridColumn267.Header.VisiblePosition = 13
        UltraGridColumn268.Header.VisiblePosition = 14
        UltraGridColumn269.Header.VisiblePosition = 15
        UltraGridColumn270.Header.VisiblePosition = 16
        UltraGridColumn271.Header.VisiblePosition = 17
        UltraGridColumn272.Header.VisiblePosition = 18
        UltraGridColumn273.Header.VisiblePosition = 19
        UltraGridColumn274.Header.VisiblePosition = 32
        UltraGridColumn275.Header.VisiblePosition = 35
        UltraGridColumn276.Header.VisiblePosition = 34
        UltraGridColumn277.Header.VisiblePosition = 20
        UltraGridColumn278.Header.VisiblePosition = 31
        UltraGridColumn279.Header.VisiblePosition = 21
        UltraGridColumn280.Header.VisiblePosition = 22
        UltraGridColumn281.Header.VisiblePosition = 23
        UltraGridColumn282.Header.VisiblePosition = 24
        UltraGridColumn283.Header.VisiblePosition = 25
        UltraGridColumn284.Header.VisiblePosition = 26
        UltraGridColumn285.Header.VisiblePosition = 27
        UltraGridColumn286.Header.VisiblePosition = 28
        UltraGridColumn287.Header.VisiblePosition = 29
        UltraGridColumn288.Header.VisiblePosition = 36
        UltraGridColumn289.Header.VisiblePosition = 33
        UltraGridColumn290.Header.VisiblePosition = 37
        UltraGridColumn291.Header.VisiblePosition = 38
        UltraGridColumn292.Header.VisiblePosition = 39
        UltraGridColumn293.Header.VisiblePosition = 40
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn253, UltraGridColumn254, UltraGridColumn255, UltraGridColumn256, UltraGridColumn257, UltraGridColumn258, UltraGridColumn259, UltraGridColumn260, UltraGridColumn261, UltraGridColumn262, UltraGridColumn263, UltraGridColumn264, UltraGridColumn265, UltraGridColumn266, UltraGridColumn267, UltraGridColumn268, UltraGridColumn269, UltraGridColumn270, UltraGridColumn271, UltraGridColumn272, UltraGridColumn273, UltraGridColumn274, UltraGridColumn275, UltraGridColumn276, UltraGridColumn277, UltraGridColumn278, UltraGridColumn279, UltraGridColumn280, UltraGridColumn281, UltraGridColumn282, UltraGridColumn283, UltraGridColumn284, UltraGridColumn285, UltraGridColumn286, UltraGridColumn287, UltraGridColumn288, UltraGridColumn289, UltraGridColumn290, UltraGridColumn291, UltraGridColumn292, UltraGridColumn293})
        UltraGridBand11.Hidden = True
        UltraGridBand11.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand11.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand11.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand11.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand11.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand11.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand11.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand11.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand11.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand11.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand11.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand11.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn294.Header.VisiblePosition = 0
        UltraGridColumn295.Header.VisiblePosition = 1
        UltraGridColumn296.Header.VisiblePosition = 2
        UltraGridColumn297.Header.VisiblePosition = 3
        UltraGridColumn298.Header.VisiblePosition = 4
        UltraGridColumn299.Header.VisiblePosition = 5
        UltraGridColumn300.Header.VisiblePosition = 6
        UltraGridColumn301.Header.VisiblePosition = 7
        UltraGridColumn302.Header.VisiblePosition = 8
        UltraGridColumn303.Header.VisiblePosition = 9
        UltraGridColumn304.Header.VisiblePosition = 10
        UltraGridColumn305.Header.VisiblePosition = 11
        UltraGridColumn306.Header.VisiblePosition = 12
        UltraGridColumn307.Header.VisiblePosition = 13
        UltraGridBand12.Columns.AddRange(New Object() {UltraGridColumn294, UltraGridColumn295, UltraGridColumn296, UltraGridColumn297, UltraGridColumn298, UltraGridColumn299, UltraGridColumn300, UltraGridColumn301, UltraGridColumn302, UltraGridColumn303, UltraGridColumn304, UltraGridColumn305, UltraGridColumn306, UltraGridColumn307})
        UltraGridBand12.Hidden = True
        UltraGridBand12.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand12.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand12.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand12.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand12.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand12.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand12.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand12.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand12.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand12.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand12.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand12.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand12)
        Me.LinesGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance3.FontData.Name = "Times New Roman"
        Me.LinesGrid.DisplayLayout.CaptionAppearance = Appearance3
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Trebuchet MS"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance8.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance8.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.LinesGrid.DisplayLayout.GroupByBox.Appearance = Appearance8
        Me.LinesGrid.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.LinesGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Show
        Me.LinesGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Show
        Me.LinesGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.LinesGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.LinesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.LinesGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.LinesGrid.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.LinesGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.LinesGrid.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Appearance4.FontData.Name = "Trebuchet MS"
        Me.LinesGrid.DisplayLayout.Override.CellAppearance = Appearance4
        Me.LinesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.LinesGrid.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Trebuchet MS"
        Appearance2.FontData.SizeInPoints = 10.0!
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance2
        Appearance7.BackColor = System.Drawing.Color.Silver
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance7
        Me.LinesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance1.BackColor = System.Drawing.Color.Silver
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance1
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.LinesGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        Me.LinesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.LinesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.LinesGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.LinesGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.LinesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesGrid.Location = New System.Drawing.Point(0, 121)
        Me.LinesGrid.Margin = New System.Windows.Forms.Padding(0, 3, 0, 4)
        Me.LinesGrid.Name = "GridLineas"
        Me.LinesGrid.Size = New System.Drawing.Size(281, 663)
        Me.LinesGrid.SupportThemes = False
        Me.LinesGrid.TabIndex = 11
        '
        'CalcManager
        '
        Me.CalcManager.ContainingControl = Me
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "Comandas_Lineas"
        Me.LinesBindingSource.DataSource = Me.OrdersDataSet
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "DsComandas"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ScrollDownButton
        '
        Me.ScrollDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollDownButton.Borde = True
        Me.ScrollDownButton.ColorBorde = System.Drawing.Color.Black
        Me.ScrollDownButton.ColorBordeOle = 0
        Me.ScrollDownButton.ColorBoton = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.ScrollDownButton.ColorBotonOle = 3396351
        Me.ScrollDownButton.ColorBotonPulsado = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ScrollDownButton.ColorBotonPulsadoOle = 112895
        Me.ScrollDownButton.ColorGradienteAngulo = 90.0!
        Me.ScrollDownButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ScrollDownButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollDownButton.ForeColorOle = -2147483630
        Me.ScrollDownButton.Imagen = My.Resources.Resources.Image32
        Me.ScrollDownButton.ImagenDefault = Nothing
        Me.ScrollDownButton.ImagenEscala = 1.0!
        Me.ScrollDownButton.Location = New System.Drawing.Point(0, 788)
        Me.ScrollDownButton.Margin = New System.Windows.Forms.Padding(0)
        Me.ScrollDownButton.Name = "BtnScrollAbajo"
        Me.ScrollDownButton.Pulsado = False
        Me.ScrollDownButton.RadioEsquinas = 16
        Me.ScrollDownButton.Reflejo = False
        Me.ScrollDownButton.ReflejoAlto = 0.333!
        Me.ScrollDownButton.ReflejoAncho = 4.0!
        Me.ScrollDownButton.ReflejoAngulo = 135.0!
        Me.ScrollDownButton.ReflejoOpacidad = 0.333!
        Me.ScrollDownButton.Size = New System.Drawing.Size(281, 51)
        Me.ScrollDownButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ScrollDownButton.SombraTexto = False
        Me.ScrollDownButton.TabIndex = 22
        Me.ScrollDownButton.TipoBoton = 2
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalLabel.ColorBorde = System.Drawing.Color.MidnightBlue
        Me.TotalLabel.ColorBordeOle = 7346457
        Me.TotalLabel.ColorInterior = System.Drawing.Color.AliceBlue
        Me.TotalLabel.ColorInteriorOle = 16775408
        Me.TotalLabel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TotalsBindingSource, "Total_Con_Propina", True))
        Me.TotalLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalLabel.ForeColorOle = 12582912
        Me.TotalLabel.Location = New System.Drawing.Point(3, 930)
        Me.TotalLabel.Name = "LblTotalComanda"
        Me.TotalLabel.RadioEsquinas = 16
        Me.TotalLabel.Size = New System.Drawing.Size(281, 91)
        Me.TotalLabel.TabIndex = 19
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalLabel.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.TotalLabel.VerCeros = False
        Me.TotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.TotalLabel.VerMoneda = True
        '
        'TotalsBindingSource
        '
        Me.TotalsBindingSource.DataMember = "Comandas_Cabecera"
        Me.TotalsBindingSource.DataSource = Me.OrdersDataSet
        '
        'PlusPanel
        '
        Me.PlusPanel.BackColor = System.Drawing.Color.Transparent
        Me.PlusPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlusPanel.Location = New System.Drawing.Point(297, 82)
        Me.PlusPanel.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.PlusPanel.MaxPlusXPagina = 16
        Me.PlusPanel.Name = "ContenedorPlusVending1"
        Me.MainLayout.SetRowSpan(Me.PlusPanel, 4)
        Me.PlusPanel.Size = New System.Drawing.Size(568, 845)
        Me.PlusPanel.TabIndex = 1
        '
        'DepartmentsPanel
        '
        Me.DepartmentsPanel.BackColor = System.Drawing.Color.Transparent
        Me.DepartmentsPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DepartmentsPanel.Location = New System.Drawing.Point(865, 82)
        Me.DepartmentsPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.DepartmentsPanel.MaxPlusXPagina = 12
        Me.DepartmentsPanel.Name = "ContenedorDepartamentosVending1"
        Me.MainLayout.SetRowSpan(Me.DepartmentsPanel, 4)
        Me.DepartmentsPanel.Size = New System.Drawing.Size(215, 845)
        Me.DepartmentsPanel.TabIndex = 0
        '
        'ButtonsPanel
        '
        Me.ButtonsPanel.BackColor = System.Drawing.Color.Transparent
        Me.MainLayout.SetColumnSpan(Me.ButtonsPanel, 2)
        Me.ButtonsPanel.Controls.Add(Me.ExitButton)
        Me.ButtonsPanel.Controls.Add(Me.PayButton)
        Me.ButtonsPanel.Controls.Add(Me.EraseButton)
        Me.ButtonsPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonsPanel.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.ButtonsPanel.Location = New System.Drawing.Point(290, 930)
        Me.ButtonsPanel.Name = "FlowLayoutPanelBotones"
        Me.ButtonsPanel.Size = New System.Drawing.Size(787, 91)
        Me.ButtonsPanel.TabIndex = 23
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.Borde = True
        Me.ExitButton.ColorBorde = System.Drawing.Color.Black
        Me.ExitButton.ColorBordeOle = 0
        Me.ExitButton.ColorBoton = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.ExitButton.ColorBotonOle = 3396351
        Me.ExitButton.ColorBotonPulsado = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ExitButton.ColorBotonPulsadoOle = 112895
        Me.ExitButton.ColorGradienteAngulo = 90.0!
        Me.ExitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ExitButton.ForeColorOle = 3153952
        Me.ExitButton.Imagen = My.Resources.Resources.Image25
        Me.ExitButton.ImagenDefault = Nothing
        Me.ExitButton.ImagenEscala = 0.75!
        Me.ExitButton.Location = New System.Drawing.Point(587, 0)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.ExitButton.Name = "BotonSalir"
        Me.ExitButton.Pulsado = False
        Me.ExitButton.RadioEsquinas = 16
        Me.ExitButton.Reflejo = False
        Me.ExitButton.ReflejoAlto = 0.333!
        Me.ExitButton.ReflejoAncho = 4.0!
        Me.ExitButton.ReflejoAngulo = 135.0!
        Me.ExitButton.ReflejoOpacidad = 0.333!
        Me.ExitButton.Size = New System.Drawing.Size(200, 83)
        Me.ExitButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ExitButton.SombraTexto = False
        Me.ExitButton.TabIndex = 17
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TipoBoton = 2
        '
        'PayButton
        '
        Me.PayButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayButton.BackColor = System.Drawing.Color.Transparent
        Me.PayButton.Borde = True
        Me.PayButton.ColorBorde = System.Drawing.Color.Black
        Me.PayButton.ColorBordeOle = 0
        Me.PayButton.ColorBoton = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.PayButton.ColorBotonOle = 3396351
        Me.PayButton.ColorBotonPulsado = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.PayButton.ColorBotonPulsadoOle = 112895
        Me.PayButton.ColorGradienteAngulo = 90.0!
        Me.PayButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.PayButton.ForeColorOle = 3153952
        Me.PayButton.Imagen = My.Resources.Resources.Image37
        Me.PayButton.ImagenDefault = Nothing
        Me.PayButton.ImagenEscala = 0.75!
        Me.PayButton.Location = New System.Drawing.Point(381, 0)
        Me.PayButton.Margin = New System.Windows.Forms.Padding(1, 0, 5, 0)
        Me.PayButton.Name = "BotonPagar"
        Me.PayButton.Pulsado = False
        Me.PayButton.RadioEsquinas = 16
        Me.PayButton.Reflejo = False
        Me.PayButton.ReflejoAlto = 0.333!
        Me.PayButton.ReflejoAncho = 4.0!
        Me.PayButton.ReflejoAngulo = 135.0!
        Me.PayButton.ReflejoOpacidad = 0.333!
        Me.PayButton.Size = New System.Drawing.Size(200, 83)
        Me.PayButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PayButton.SombraTexto = False
        Me.PayButton.TabIndex = 19
        Me.PayButton.Text = "PAGAR"
        Me.PayButton.TipoBoton = 2
        '
        'EraseButton
        '
        Me.EraseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EraseButton.BackColor = System.Drawing.Color.Transparent
        Me.EraseButton.Borde = True
        Me.EraseButton.ColorBorde = System.Drawing.Color.Black
        Me.EraseButton.ColorBordeOle = 0
        Me.EraseButton.ColorBoton = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.EraseButton.ColorBotonOle = 3396351
        Me.EraseButton.ColorBotonPulsado = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.EraseButton.ColorBotonPulsadoOle = 112895
        Me.EraseButton.ColorGradienteAngulo = 90.0!
        Me.EraseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EraseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.EraseButton.ForeColorOle = 3153952
        Me.EraseButton.Imagen = My.Resources.Resources.Image19
        Me.EraseButton.ImagenDefault = Nothing
        Me.EraseButton.ImagenEscala = 0.75!
        Me.EraseButton.Location = New System.Drawing.Point(175, 0)
        Me.EraseButton.Margin = New System.Windows.Forms.Padding(1, 0, 5, 0)
        Me.EraseButton.Name = "BotonBorrar"
        Me.EraseButton.Pulsado = False
        Me.EraseButton.RadioEsquinas = 16
        Me.EraseButton.Reflejo = False
        Me.EraseButton.ReflejoAlto = 0.333!
        Me.EraseButton.ReflejoAncho = 4.0!
        Me.EraseButton.ReflejoAngulo = 135.0!
        Me.EraseButton.ReflejoOpacidad = 0.333!
        Me.EraseButton.Size = New System.Drawing.Size(200, 83)
        Me.EraseButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.EraseButton.SombraTexto = False
        Me.EraseButton.TabIndex = 20
        Me.EraseButton.Text = "BORRAR"
        Me.EraseButton.TipoBoton = 2
        '
        'HelpLabel
        '
        Me.HelpLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HelpLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HelpLabel.Location = New System.Drawing.Point(0, 0)
        Me.HelpLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.HelpLabel.Name = "Label1"
        Me.HelpLabel.Size = New System.Drawing.Size(255, 81)
        Me.HelpLabel.TabIndex = 22
        Me.HelpLabel.Text = "PARA MODIFICAR UN ELEMENTO DEL PEDIDO PULSE SOBRE LA LÍNEA DE LA COMANDA"
        Me.HelpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancelTimer
        '
        Me.CancelTimer.Interval = 5000
        '
        'ScrollTimer
        '
        Me.ScrollTimer.Interval = 3000
        '
        'LineOptions
        '
        Me.LineOptions.AutoSize = True
        Me.LineOptions.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LineOptions.BackColor = System.Drawing.Color.Transparent
        Me.LineOptions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LineOptions.Location = New System.Drawing.Point(490, 81)
        Me.LineOptions.Margin = New System.Windows.Forms.Padding(0)
        Me.LineOptions.Name = "OpcionesLineaGrid"
        Me.LineOptions.RadioEsquinas = 20
        Me.LineOptions.Size = New System.Drawing.Size(642, 116)
        Me.LineOptions.TabIndex = 12
        Me.LineOptions.TextoAyadir = "Añadir"
        Me.LineOptions.TextoBorrar = "Borrar"
        Me.LineOptions.TextoCerrar = "Cerrar"
        Me.LineOptions.TextoModificar = "Modificar"
        Me.LineOptions.TextoQuitar = "Quitar"
        '
        'VendingOrderForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1080, 1024)
        Me.ControlBox = False
        Me.Controls.Add(Me.LineOptions)
        Me.Controls.Add(Me.MainLayout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(1920, 1920)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "FormTPVVending"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.MainLayout.ResumeLayout(False)
        Me.InfoPanel.ResumeLayout(False)
        CType(Me.EditIconPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopFlowPanel.ResumeLayout(False)
        CType(Me.BannerPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LeftPanel.ResumeLayout(False)
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DepartmentsPanel As CapaUtil.ContenedorDepartamentosVendingVer34
    Friend WithEvents PlusPanel As CapaUtil.ContenedorPlusVendingVer34
    Friend WithEvents MainLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LineOptions As CapaUtil.OpcionesLineaGridVending
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersDataSet As CapaDatos.DsComandas
    Friend WithEvents LinesGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents TotalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents ScrollDownButton As CapaUtil.BotonTextoImagen
    Friend WithEvents ScrollUpButton As CapaUtil.BotonTextoImagen
    Friend WithEvents ButtonsPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents EraseButton As CapaUtil.BotonTextoImagen
    Friend WithEvents PayButton As CapaUtil.BotonTextoImagen
    Friend WithEvents ExitButton As CapaUtil.BotonTextoImagen
    Friend WithEvents CalcManager As Infragistics.Win.UltraWinCalcManager.UltraCalcManager
    Friend WithEvents HelpLabel As System.Windows.Forms.Label
    Friend WithEvents ModifyHintLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As CapaUtil.LabelTotalVending
    Friend WithEvents CancelTimer As System.Windows.Forms.Timer
    Friend WithEvents ScrollTimer As System.Windows.Forms.Timer
    Friend WithEvents TopFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents BannerPicture As System.Windows.Forms.PictureBox
    Friend WithEvents InfoPanel As System.Windows.Forms.Panel
    Friend WithEvents EditIconPicture As System.Windows.Forms.PictureBox
    Friend WithEvents EditInfoLabel As System.Windows.Forms.Label
    Friend WithEvents EqualsLabel As System.Windows.Forms.Label
    Friend WithEvents LeftPanel As System.Windows.Forms.Panel
End Class
