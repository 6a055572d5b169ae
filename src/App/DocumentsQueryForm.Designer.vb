Partial Class DocumentsQueryForm
    Inherits CapaUtil.FormBaseVisualConPie

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PedidosVenta_Cabecera", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Pedido")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pedido")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva1")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva1")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec1")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base1")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva1")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec1")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva2")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva2")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec2")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base2")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva2")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec2")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva3")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva3")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec3")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base3")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva3")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec3")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva4")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva4")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec4")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base4")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva4")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec4")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva5")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva5")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec5")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base5")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva5")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec5")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Bases")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ivas")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Rec")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Pedido")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delegacion")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Agencia_Transporte")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Pedido1")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Pedido2")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Pedido3")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Pedido4")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Pedido5")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Cliente")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Cliente")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Cliente")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Delegacion")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Delegacion")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Delegacion")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Delegacion")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Delegacion")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Delegacion")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Delegacion")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Envio")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Bultos")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Punto_Verde")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado_Pedido")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Pendiente_Servir")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_Comunicaciones")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibido_Comunicaciones")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pedido_Cerrado")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tarifa_Venta")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Delegacion")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Delegacion")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil_Delegacion")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Delegacion")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_UPC")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_PMC")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_PedidosVenta_Lineas_PedidosVenta_Cabecera")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_PedidosVenta_Lineas_PedidosVenta_Cabecera", 0)
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Pedido")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Representante")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Recargo")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Punto_Verde")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Punto_Verde")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde_IncluidoEnPrecio")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Servidas")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Pendientes")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_A_Traspasar")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_pendiente_Servir")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_UPC")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_PMC")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_PMC")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_UPC")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_PMC_Unitario")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_UPC_Unitario")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_PedidosVenta_SubLineas_TyC_PedidosVenta_Lineas")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_PedidosVenta_SubLineas_TyC_PedidosVenta_Lineas", 1)
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Pedido")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Servidas")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Pendientes")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AlbaranesVenta_Cabecera", -1)
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva1")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva1")
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec1")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base1")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva1")
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec1")
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva2")
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva2")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec2")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base2")
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva2")
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec2")
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva3")
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva3")
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec3")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base3")
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva3")
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec3")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva4")
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva4")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec4")
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base4")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva4")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec4")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva5")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva5")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec5")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base5")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva5")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec5")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Bases")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ivas")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Rec")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Albaran")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delegacion")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Agencia_Transporte")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran1")
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran2")
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran3")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran4")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran5")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Cliente")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Cliente")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Cliente")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Delegacion")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Delegacion")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Delegacion")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Delegacion")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Delegacion")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Delegacion")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Delegacion")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Envio")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Bultos")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Punto_Verde")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Facturado")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Factura")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Factura")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_NO_Valorado")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_Comunicaciones")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibido_Comunicaciones")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_TPV")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aceptar_Credito_Superado")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_Tpv")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_UPC")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_PMC")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tarifa_Venta")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectidicada_Serie")
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_NumFactura")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Fecha")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Importe")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto1")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto2")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto3")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Delegacion")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Delegacion")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil_Delegacion")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Delegacion")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera", 0)
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Almacen")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Lote")
        Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Lote")
        Dim UltraGridColumn230 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn231 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn232 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn233 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde")
        Dim UltraGridColumn234 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn235 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim UltraGridColumn236 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn237 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Representante")
        Dim UltraGridColumn238 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_PMC")
        Dim UltraGridColumn239 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn240 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Recargo")
        Dim UltraGridColumn241 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_UPC")
        Dim UltraGridColumn242 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Punto_Verde")
        Dim UltraGridColumn243 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Punto_Verde")
        Dim UltraGridColumn244 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde_IncluidoEnPrecio")
        Dim UltraGridColumn245 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_PMC")
        Dim UltraGridColumn246 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_UPC")
        Dim UltraGridColumn247 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_PMC_Unitario")
        Dim UltraGridColumn248 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_UPC_Unitario")
        Dim UltraGridColumn249 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Con_Trazabilidad")
        Dim UltraGridColumn250 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Pedido")
        Dim UltraGridColumn251 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
        Dim UltraGridColumn252 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Pedido")
        Dim UltraGridColumn253 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Traspasadas_Pedido")
        Dim UltraGridColumn254 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_TPV")
        Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_Tpv")
        Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn257 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn258 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim UltraGridColumn259 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
        Dim UltraGridColumn260 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn261 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada")
        Dim UltraGridColumn262 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Actual")
        Dim UltraGridColumn263 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desglosado")
        Dim UltraGridColumn264 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn265 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Sistema")
        Dim UltraGridColumn266 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Sistema")
        Dim UltraGridColumn267 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas")
        Dim UltraGridColumn268 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas")
        Dim UltraGridColumn269 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn270 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn271 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn272 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn273 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn274 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn275 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn276 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn277 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn278 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn279 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn280 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn281 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn282 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn283 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn284 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn285 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn286 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn287 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn288 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn289 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn290 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn291 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn292 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn293 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn294 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim UltraGridColumn295 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn296 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn297 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVenta_Cabecera", -1)
        Dim UltraGridColumn298 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn299 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn300 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn301 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn302 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn303 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva1")
        Dim UltraGridColumn304 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec1")
        Dim UltraGridColumn305 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base1")
        Dim UltraGridColumn306 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva1")
        Dim UltraGridColumn307 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec1")
        Dim UltraGridColumn308 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva2")
        Dim UltraGridColumn309 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec2")
        Dim UltraGridColumn310 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base2")
        Dim UltraGridColumn311 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva2")
        Dim UltraGridColumn312 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec2")
        Dim UltraGridColumn313 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva3")
        Dim UltraGridColumn314 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec3")
        Dim UltraGridColumn315 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base3")
        Dim UltraGridColumn316 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva3")
        Dim UltraGridColumn317 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec3")
        Dim UltraGridColumn318 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva4")
        Dim UltraGridColumn319 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec4")
        Dim UltraGridColumn320 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base4")
        Dim UltraGridColumn321 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva4")
        Dim UltraGridColumn322 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec4")
        Dim UltraGridColumn323 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva5")
        Dim UltraGridColumn324 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec5")
        Dim UltraGridColumn325 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base5")
        Dim UltraGridColumn326 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva5")
        Dim UltraGridColumn327 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec5")
        Dim UltraGridColumn328 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Bases")
        Dim UltraGridColumn329 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_Antes_Dto")
        Dim UltraGridColumn330 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ivas")
        Dim UltraGridColumn331 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Rec")
        Dim UltraGridColumn332 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Factura")
        Dim UltraGridColumn333 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Fiscal")
        Dim UltraGridColumn334 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Comercial")
        Dim UltraGridColumn335 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Cliente")
        Dim UltraGridColumn336 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Cliente")
        Dim UltraGridColumn337 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn338 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn339 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Cliente")
        Dim UltraGridColumn340 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Envio")
        Dim UltraGridColumn341 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Envio")
        Dim UltraGridColumn342 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Envio")
        Dim UltraGridColumn343 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Envio")
        Dim UltraGridColumn344 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Envio")
        Dim UltraGridColumn345 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Envio")
        Dim UltraGridColumn346 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Punto_Verde")
        Dim UltraGridColumn347 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Dto")
        Dim UltraGridColumn348 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Dto")
        Dim UltraGridColumn349 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Reten_Fiscal")
        Dim UltraGridColumn350 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_Reten_Fiscal")
        Dim UltraGridColumn351 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Reten_Fiscal")
        Dim UltraGridColumn352 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Reten_Comercial")
        Dim UltraGridColumn353 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_Reten_Comercial")
        Dim UltraGridColumn354 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Reten_Comercial")
        Dim UltraGridColumn355 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_A_Liquidar")
        Dim UltraGridColumn356 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicio_Cta_IBAN")
        Dim UltraGridColumn357 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Corriente")
        Dim UltraGridColumn358 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobros_Total_Pagado")
        Dim UltraGridColumn359 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobros_Total_Pendiente")
        Dim UltraGridColumn360 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Remesa")
        Dim UltraGridColumn361 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Dto_ProntoPago")
        Dim UltraGridColumn362 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Dto_ProntoPago")
        Dim UltraGridColumn363 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Financiacion")
        Dim UltraGridColumn364 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Financiacion")
        Dim UltraGridColumn365 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_Dto_ProntoPago")
        Dim UltraGridColumn366 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_Financiacion")
        Dim UltraGridColumn367 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nif_Cliente")
        Dim UltraGridColumn368 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_Comunicaciones")
        Dim UltraGridColumn369 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibido_Comunicaciones")
        Dim UltraGridColumn370 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_FraRectificada")
        Dim UltraGridColumn371 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectidicada_Serie")
        Dim UltraGridColumn372 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_NumFactura")
        Dim UltraGridColumn373 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Fecha")
        Dim UltraGridColumn374 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Importe")
        Dim UltraGridColumn375 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto1")
        Dim UltraGridColumn376 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto2")
        Dim UltraGridColumn377 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto3")
        Dim UltraGridColumn378 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delegacion")
        Dim UltraGridColumn379 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Delegacion")
        Dim UltraGridColumn380 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Delegacion")
        Dim UltraGridColumn381 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Delegacion")
        Dim UltraGridColumn382 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Delegacion")
        Dim UltraGridColumn383 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Delegacion")
        Dim UltraGridColumn384 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Delegacion")
        Dim UltraGridColumn385 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Delegacion")
        Dim UltraGridColumn386 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn387 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn388 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil")
        Dim UltraGridColumn389 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim UltraGridColumn390 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim UltraGridColumn391 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Delegacion")
        Dim UltraGridColumn392 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Delegacion")
        Dim UltraGridColumn393 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil_Delegacion")
        Dim UltraGridColumn394 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Delegacion")
        Dim UltraGridColumn395 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Envio")
        Dim UltraGridColumn396 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Envio")
        Dim UltraGridColumn397 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil_Envio")
        Dim UltraGridColumn398 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Envio")
        Dim UltraGridColumn399 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera")
        Dim UltraGridColumn400 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_FacturasVenta_Vto_FacturasVenta_Cabecera")
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera", 0)
        Dim UltraGridColumn401 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn402 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn403 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn404 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim UltraGridColumn405 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn406 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim UltraGridColumn407 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Bases")
        Dim UltraGridColumn408 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ivas")
        Dim UltraGridColumn409 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Recargos")
        Dim UltraGridColumn410 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Punto_Verde")
        Dim UltraGridColumn411 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn412 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base1")
        Dim UltraGridColumn413 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base2")
        Dim UltraGridColumn414 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base3")
        Dim UltraGridColumn415 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base4")
        Dim UltraGridColumn416 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base5")
        Dim UltraGridColumn417 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva1")
        Dim UltraGridColumn418 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva2")
        Dim UltraGridColumn419 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva3")
        Dim UltraGridColumn420 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva4")
        Dim UltraGridColumn421 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva5")
        Dim UltraGridColumn422 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva1")
        Dim UltraGridColumn423 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva2")
        Dim UltraGridColumn424 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva3")
        Dim UltraGridColumn425 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva4")
        Dim UltraGridColumn426 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva5")
        Dim UltraGridColumn427 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec1")
        Dim UltraGridColumn428 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec2")
        Dim UltraGridColumn429 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec3")
        Dim UltraGridColumn430 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec4")
        Dim UltraGridColumn431 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec5")
        Dim UltraGridColumn432 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec1")
        Dim UltraGridColumn433 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec2")
        Dim UltraGridColumn434 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec3")
        Dim UltraGridColumn435 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec4")
        Dim UltraGridColumn436 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec5")
        Dim UltraGridColumn437 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_1")
        Dim UltraGridColumn438 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_2")
        Dim UltraGridColumn439 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_3")
        Dim UltraGridColumn440 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_4")
        Dim UltraGridColumn441 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_5")
        Dim UltraGridColumn442 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia_Albaran")
        Dim UltraGridColumn443 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacturasVenta_Lineas_FacturasVentaLineasDetalle")
        Dim UltraGridColumn444 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacturasVenta_Lineas_VistaLineasFactura")
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVenta_Lineas_FacturasVentaLineasDetalle", 1)
        Dim UltraGridColumn445 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Factura")
        Dim UltraGridColumn446 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn447 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn448 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn449 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn450 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn451 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn452 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn453 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Almacen")
        Dim UltraGridColumn454 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn455 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn456 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn457 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Lote")
        Dim UltraGridColumn458 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn459 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn460 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn461 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde")
        Dim UltraGridColumn462 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn463 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim UltraGridColumn464 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Representante")
        Dim UltraGridColumn465 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn466 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn467 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Recargo")
        Dim UltraGridColumn468 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Punto_Verde")
        Dim UltraGridColumn469 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Punto_Verde")
        Dim UltraGridColumn470 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones_Factur")
        Dim UltraGridColumn471 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux")
        Dim UltraGridColumn472 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux")
        Dim UltraGridBand12 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux", 2)
        Dim UltraGridColumn473 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn474 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn475 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn476 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StrTyCConcatenado")
        Dim UltraGridColumn477 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StrTyCAgrupado")
        Dim UltraGridBand13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux", 2)
        Dim UltraGridColumn478 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn479 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn480 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn481 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StrNumerosDeSerie")
        Dim UltraGridBand14 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVenta_Lineas_VistaLineasFactura", 1)
        Dim UltraGridColumn482 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim UltraGridColumn483 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn484 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim UltraGridColumn485 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn486 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn487 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn488 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn489 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn490 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn491 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn492 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim UltraGridColumn493 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn494 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VistaLineasFactura_VistaSubLineasFactura")
        Dim UltraGridBand15 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VistaLineasFactura_VistaSubLineasFactura", 5)
        Dim UltraGridColumn495 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridColumn496 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn497 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn498 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridBand16 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_FacturasVenta_Vto_FacturasVenta_Cabecera", 0)
        Dim UltraGridColumn499 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn500 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn501 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn502 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn503 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn504 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo")
        Dim UltraGridColumn505 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Medio_De_Cobro")
        Dim UltraGridColumn506 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_MedioCobro")
        Dim UltraGridColumn507 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Remesa")
        Dim UltraGridColumn508 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagado")
        Dim UltraGridColumn509 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn510 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pago")
        Dim UltraGridColumn511 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Devolucion")
        Dim UltraGridColumn512 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_Devolucion")
        Dim UltraGridColumn513 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobro_Desde_Tpv")
        Dim UltraGridColumn514 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn515 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Forma_Pago")
        Dim UltraGridColumn516 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn517 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo_Impreso")
        Dim UltraGridColumn518 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Bancaria")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ClickButton1 = New CapaUtil.TellaNoBotonClick()
        Me.ClickButton2 = New CapaUtil.TellaNoBotonClick()
        Me.OrdersGrid = New CapaUtil.TellaNoGrid()
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.OrdersDataSet = New CapaDatos_Gestion.DsPedidosGestion()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ClickButton4 = New CapaUtil.TellaNoBotonClick()
        Me.ClickButton5 = New CapaUtil.TellaNoBotonClick()
        Me.DeliveryNotesGrid = New CapaUtil.TellaNoGrid()
        Me.DeliveryNotesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DeliveryNotesDataSet = New CapaDatos_Gestion.DsAlbaranesGestion()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ClickButton6 = New CapaUtil.TellaNoBotonClick()
        Me.ClickButton7 = New CapaUtil.TellaNoBotonClick()
        Me.InvoicesGrid = New CapaUtil.TellaNoGrid()
        Me.InvoicesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.InvoicesDataSet = New CapaDatos_Gestion.DsFacturasGestion()
        Me.MainTabControl = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.SecondaryTabControl = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.NoFocusButton1 = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoFocusButton2 = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoFocusButton3 = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextEditor2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextEditor3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ClickButton10 = New CapaUtil.TellaNoBotonClick()
        Me.ClickButton3 = New CapaUtil.TellaNoBotonClick()
        Me.LabelFormat2 = New CapaUtil.TellaNoLabelFormat()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ClickButton11 = New CapaUtil.TellaNoBotonClick()
        Me.LabelFormat3 = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ClickButton12 = New CapaUtil.TellaNoBotonClick()
        Me.LabelFormat4 = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ClickButton8 = New CapaUtil.TellaNoBotonClick()
        Me.ClickButton9 = New CapaUtil.TellaNoBotonClick()
        Me.LabelFormat1 = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FechaInicial = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.OrdersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.DeliveryNotesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNotesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.InvoicesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondaryTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SecondaryTabControl.SuspendLayout()
        CType(Me.TextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.NoFocusButton1)
        Me.PanelPie.Controls.Add(Me.NoFocusButton2)
        Me.PanelPie.Controls.Add(Me.NoFocusButton3)
        Me.PanelPie.Controls.Add(Me.Label1)
        Me.PanelPie.Location = New System.Drawing.Point(0, 587)
        Me.PanelPie.Size = New System.Drawing.Size(987, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.SecondaryTabControl)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(987, 656)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SecondaryTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.ClickButton1)
        Me.UltraTabPageControl1.Controls.Add(Me.ClickButton2)
        Me.UltraTabPageControl1.Controls.Add(Me.OrdersGrid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 27)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(966, 422)
        '
        'ClickButton1
        '
        Me.ClickButton1.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton1.CausesValidation = False
        Me.ClickButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton1.Location = New System.Drawing.Point(865, 387)
        Me.ClickButton1.Name = "btn_ningunSerie"
        Me.ClickButton1.Size = New System.Drawing.Size(93, 28)
        Me.ClickButton1.TabIndex = 71
        Me.ClickButton1.TabStop = False
        Me.ClickButton1.Text = "NINGUNO"
        Me.ClickButton1.UseVisualStyleBackColor = True
        '
        'ClickButton2
        '
        Me.ClickButton2.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton2.CausesValidation = False
        Me.ClickButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton2.Location = New System.Drawing.Point(764, 387)
        Me.ClickButton2.Name = "btn_todosSerie"
        Me.ClickButton2.Size = New System.Drawing.Size(95, 28)
        Me.ClickButton2.TabIndex = 70
        Me.ClickButton2.TabStop = False
        Me.ClickButton2.Text = "TODOS"
        Me.ClickButton2.UseVisualStyleBackColor = True
        '
        'OrdersGrid
        '
        Me.OrdersGrid.ArribaAbajo = False
        Me.OrdersGrid.AsignarLayoutEdicion = False
        Me.OrdersGrid.AsignarLayoutLectura = True
        Me.OrdersGrid.BloquearEdicion = False
        Me.OrdersGrid.DataSource = Me.OrdersBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 53
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 12
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 12
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 26
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 12
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 12
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Width = 12
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Width = 12
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Width = 12
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Width = 12
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Width = 12
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Width = 12
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Width = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.Width = 12
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.Width = 12
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Width = 12
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn17.Width = 12
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn18.Width = 12
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn19.Width = 12
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn20.Width = 12
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn21.Width = 12
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn22.Width = 12
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn23.Width = 12
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn24.Width = 12
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn25.Width = 12
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn26.Width = 12
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn27.Width = 12
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridColumn28.Width = 12
        UltraGridColumn29.Header.VisiblePosition = 28
        UltraGridColumn29.Width = 12
        UltraGridColumn30.Header.VisiblePosition = 29
        UltraGridColumn30.Width = 12
        UltraGridColumn31.Header.VisiblePosition = 30
        UltraGridColumn31.Width = 12
        UltraGridColumn32.Header.VisiblePosition = 31
        UltraGridColumn32.Width = 12
        UltraGridColumn33.Header.VisiblePosition = 32
        UltraGridColumn33.Width = 12
        UltraGridColumn34.Header.VisiblePosition = 33
        UltraGridColumn34.Width = 12
        UltraGridColumn35.Header.VisiblePosition = 34
        UltraGridColumn35.Width = 12
        UltraGridColumn36.Header.VisiblePosition = 35
        UltraGridColumn36.Width = 12
        UltraGridColumn37.Header.VisiblePosition = 36
        UltraGridColumn37.Width = 12
        UltraGridColumn38.Header.VisiblePosition = 37
        UltraGridColumn38.Width = 12
        UltraGridColumn39.Header.VisiblePosition = 38
        UltraGridColumn39.Width = 12
        UltraGridColumn40.Header.VisiblePosition = 39
        UltraGridColumn40.Width = 12
        UltraGridColumn41.Header.VisiblePosition = 40
        UltraGridColumn41.Width = 12
        UltraGridColumn42.Header.VisiblePosition = 41
        UltraGridColumn42.Width = 12
        UltraGridColumn43.Header.VisiblePosition = 42
        UltraGridColumn43.Width = 12
        UltraGridColumn44.Header.VisiblePosition = 43
        UltraGridColumn44.Width = 12
        UltraGridColumn45.Header.VisiblePosition = 44
        UltraGridColumn45.Width = 12
        UltraGridColumn46.Header.VisiblePosition = 45
        UltraGridColumn46.Width = 12
        UltraGridColumn47.Header.VisiblePosition = 46
        UltraGridColumn47.Width = 12
        UltraGridColumn48.Header.VisiblePosition = 47
        UltraGridColumn48.Width = 12
        UltraGridColumn49.Header.VisiblePosition = 48
        UltraGridColumn49.Width = 12
        UltraGridColumn50.Header.VisiblePosition = 49
        UltraGridColumn50.Width = 12
        UltraGridColumn51.Header.VisiblePosition = 50
        UltraGridColumn51.Width = 12
        UltraGridColumn52.Header.VisiblePosition = 51
        UltraGridColumn52.Width = 12
        UltraGridColumn53.Header.VisiblePosition = 52
        UltraGridColumn53.Width = 12
        UltraGridColumn54.Header.VisiblePosition = 53
        UltraGridColumn54.Width = 12
        UltraGridColumn55.Header.VisiblePosition = 54
        UltraGridColumn55.Width = 12
        UltraGridColumn56.Header.VisiblePosition = 55
        UltraGridColumn56.Width = 12
        UltraGridColumn57.Header.VisiblePosition = 56
        UltraGridColumn57.Width = 12
        UltraGridColumn58.Header.VisiblePosition = 57
        UltraGridColumn58.Width = 12
        UltraGridColumn59.Header.VisiblePosition = 58
        UltraGridColumn59.Width = 12
        UltraGridColumn60.Header.VisiblePosition = 59
        UltraGridColumn60.Width = 12
        UltraGridColumn61.Header.VisiblePosition = 60
        UltraGridColumn61.Width = 12
        UltraGridColumn62.Header.VisiblePosition = 61
        UltraGridColumn62.Width = 12
        UltraGridColumn63.Header.VisiblePosition = 62
        UltraGridColumn63.Width = 12
        UltraGridColumn64.Header.VisiblePosition = 63
        UltraGridColumn64.Width = 12
        UltraGridColumn65.Header.VisiblePosition = 64
        UltraGridColumn65.Width = 12
        UltraGridColumn66.Header.VisiblePosition = 65
        UltraGridColumn66.Width = 12
        UltraGridColumn67.Header.VisiblePosition = 66
        UltraGridColumn67.Width = 26
        UltraGridColumn68.Header.VisiblePosition = 67
        UltraGridColumn68.Width = 26
        UltraGridColumn69.Header.VisiblePosition = 68
        UltraGridColumn69.Width = 26
        UltraGridColumn70.Header.VisiblePosition = 69
        UltraGridColumn71.Header.VisiblePosition = 71
        UltraGridColumn72.Header.VisiblePosition = 72
        UltraGridColumn73.Header.VisiblePosition = 73
        UltraGridColumn74.Header.VisiblePosition = 74
        UltraGridColumn75.Header.VisiblePosition = 75
        UltraGridColumn76.Header.VisiblePosition = 76
        UltraGridColumn77.Header.VisiblePosition = 77
        UltraGridColumn78.Header.VisiblePosition = 78
        UltraGridColumn79.Header.VisiblePosition = 79
        UltraGridColumn80.Header.VisiblePosition = 80
        UltraGridColumn81.Header.VisiblePosition = 81
        UltraGridColumn82.Header.VisiblePosition = 70
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82})
        UltraGridColumn83.Header.VisiblePosition = 0
        UltraGridColumn83.Width = 35
        UltraGridColumn84.Header.VisiblePosition = 1
        UltraGridColumn84.Width = 30
        UltraGridColumn85.Header.VisiblePosition = 2
        UltraGridColumn85.Width = 30
        UltraGridColumn86.Header.VisiblePosition = 3
        UltraGridColumn86.Width = 30
        UltraGridColumn87.Header.VisiblePosition = 4
        UltraGridColumn87.Width = 39
        UltraGridColumn88.Header.VisiblePosition = 5
        UltraGridColumn88.Width = 30
        UltraGridColumn89.Header.VisiblePosition = 6
        UltraGridColumn89.Width = 30
        UltraGridColumn90.Header.VisiblePosition = 7
        UltraGridColumn90.Width = 30
        UltraGridColumn91.Header.VisiblePosition = 8
        UltraGridColumn91.Width = 30
        UltraGridColumn92.Header.VisiblePosition = 9
        UltraGridColumn92.Width = 30
        UltraGridColumn93.Header.VisiblePosition = 10
        UltraGridColumn93.Width = 30
        UltraGridColumn94.Header.VisiblePosition = 11
        UltraGridColumn94.Width = 30
        UltraGridColumn95.Header.VisiblePosition = 12
        UltraGridColumn95.Width = 34
        UltraGridColumn96.Header.VisiblePosition = 13
        UltraGridColumn96.Width = 51
        UltraGridColumn97.Header.VisiblePosition = 14
        UltraGridColumn97.Width = 30
        UltraGridColumn98.Header.VisiblePosition = 15
        UltraGridColumn98.Width = 39
        UltraGridColumn99.Header.VisiblePosition = 16
        UltraGridColumn99.Width = 49
        UltraGridColumn100.Header.VisiblePosition = 17
        UltraGridColumn100.Width = 47
        UltraGridColumn101.Header.VisiblePosition = 18
        UltraGridColumn101.Width = 65
        UltraGridColumn102.Header.VisiblePosition = 19
        UltraGridColumn102.Width = 43
        UltraGridColumn103.Header.VisiblePosition = 20
        UltraGridColumn103.Width = 49
        UltraGridColumn104.Header.VisiblePosition = 21
        UltraGridColumn104.Width = 51
        UltraGridColumn105.Header.VisiblePosition = 22
        UltraGridColumn105.Width = 55
        UltraGridColumn106.Header.VisiblePosition = 23
        UltraGridColumn107.Header.VisiblePosition = 24
        UltraGridColumn108.Header.VisiblePosition = 25
        UltraGridColumn109.Header.VisiblePosition = 26
        UltraGridColumn110.Header.VisiblePosition = 27
        UltraGridColumn111.Header.VisiblePosition = 28
        UltraGridColumn112.Header.VisiblePosition = 29
        UltraGridColumn113.Header.VisiblePosition = 30
        UltraGridColumn114.Header.VisiblePosition = 31
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114})
        UltraGridBand2.Hidden = True
        UltraGridColumn115.Header.VisiblePosition = 0
        UltraGridColumn116.Header.VisiblePosition = 1
        UltraGridColumn117.Header.VisiblePosition = 2
        UltraGridColumn118.Header.VisiblePosition = 3
        UltraGridColumn119.Header.VisiblePosition = 4
        UltraGridColumn120.Header.VisiblePosition = 5
        UltraGridColumn121.Header.VisiblePosition = 6
        UltraGridColumn122.Header.VisiblePosition = 7
        UltraGridColumn123.Header.VisiblePosition = 8
        UltraGridColumn124.Header.VisiblePosition = 9
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124})
        Me.OrdersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.OrdersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.OrdersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.OrdersGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.SlateGray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.OrdersGrid.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.OrdersGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OrdersGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.OrdersGrid.DisplayLayout.Override.RowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Me.OrdersGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Me.OrdersGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance5.BackColor = System.Drawing.Color.SlateGray
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.White
        Me.OrdersGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance5
        Me.OrdersGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrdersGrid.Location = New System.Drawing.Point(8, 12)
        Me.OrdersGrid.Name = "ug_pedidos"
        Me.OrdersGrid.Size = New System.Drawing.Size(950, 369)
        Me.OrdersGrid.TabIndex = 0
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "PedidosVenta_Cabecera"
        Me.OrdersBindingSource.DataSource = Me.OrdersDataSet
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "DsPedidosGestion"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.ClickButton4)
        Me.UltraTabPageControl2.Controls.Add(Me.ClickButton5)
        Me.UltraTabPageControl2.Controls.Add(Me.DeliveryNotesGrid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(966, 422)
        '
        'ClickButton4
        '
        Me.ClickButton4.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton4.CausesValidation = False
        Me.ClickButton4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton4.Location = New System.Drawing.Point(853, 387)
        Me.ClickButton4.Name = "btn_ningunalba"
        Me.ClickButton4.Size = New System.Drawing.Size(101, 28)
        Me.ClickButton4.TabIndex = 73
        Me.ClickButton4.TabStop = False
        Me.ClickButton4.Text = "NINGUNO"
        Me.ClickButton4.UseVisualStyleBackColor = True
        '
        'ClickButton5
        '
        Me.ClickButton5.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton5.CausesValidation = False
        Me.ClickButton5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton5.Location = New System.Drawing.Point(746, 387)
        Me.ClickButton5.Name = "btn_todoalba"
        Me.ClickButton5.Size = New System.Drawing.Size(101, 28)
        Me.ClickButton5.TabIndex = 72
        Me.ClickButton5.TabStop = False
        Me.ClickButton5.Text = "TODOS"
        Me.ClickButton5.UseVisualStyleBackColor = True
        '
        'DeliveryNotesGrid
        '
        Me.DeliveryNotesGrid.ArribaAbajo = False
        Me.DeliveryNotesGrid.AsignarLayoutEdicion = False
        Me.DeliveryNotesGrid.AsignarLayoutLectura = True
        Me.DeliveryNotesGrid.BloquearEdicion = False
        Me.DeliveryNotesGrid.DataSource = Me.DeliveryNotesBindingSource
        UltraGridColumn125.Header.VisiblePosition = 0
        UltraGridColumn125.Width = 27
        UltraGridColumn126.Header.VisiblePosition = 1
        UltraGridColumn126.Width = 11
        UltraGridColumn127.Header.VisiblePosition = 2
        UltraGridColumn127.Width = 11
        UltraGridColumn128.Header.VisiblePosition = 3
        UltraGridColumn128.Width = 23
        UltraGridColumn129.Header.VisiblePosition = 4
        UltraGridColumn129.Width = 11
        UltraGridColumn130.Header.VisiblePosition = 5
        UltraGridColumn130.Width = 11
        UltraGridColumn131.Header.VisiblePosition = 6
        UltraGridColumn131.Width = 11
        UltraGridColumn132.Header.VisiblePosition = 7
        UltraGridColumn132.Width = 11
        UltraGridColumn133.Header.VisiblePosition = 8
        UltraGridColumn133.Width = 11
        UltraGridColumn134.Header.VisiblePosition = 9
        UltraGridColumn134.Width = 11
        UltraGridColumn135.Header.VisiblePosition = 10
        UltraGridColumn135.Width = 11
        UltraGridColumn136.Header.VisiblePosition = 11
        UltraGridColumn136.Width = 11
        UltraGridColumn137.Header.VisiblePosition = 12
        UltraGridColumn137.Width = 11
        UltraGridColumn138.Header.VisiblePosition = 13
        UltraGridColumn138.Width = 11
        UltraGridColumn139.Header.VisiblePosition = 14
        UltraGridColumn139.Width = 11
        UltraGridColumn140.Header.VisiblePosition = 15
        UltraGridColumn140.Width = 11
        UltraGridColumn141.Header.VisiblePosition = 16
        UltraGridColumn141.Width = 11
        UltraGridColumn142.Header.VisiblePosition = 17
        UltraGridColumn142.Width = 11
        UltraGridColumn143.Header.VisiblePosition = 18
        UltraGridColumn143.Width = 11
        UltraGridColumn144.Header.VisiblePosition = 19
        UltraGridColumn144.Width = 11
        UltraGridColumn145.Header.VisiblePosition = 20
        UltraGridColumn145.Width = 11
        UltraGridColumn146.Header.VisiblePosition = 21
        UltraGridColumn146.Width = 11
        UltraGridColumn147.Header.VisiblePosition = 22
        UltraGridColumn147.Width = 11
        UltraGridColumn148.Header.VisiblePosition = 23
        UltraGridColumn148.Width = 11
        UltraGridColumn149.Header.VisiblePosition = 24
        UltraGridColumn149.Width = 11
        UltraGridColumn150.Header.VisiblePosition = 25
        UltraGridColumn150.Width = 11
        UltraGridColumn151.Header.VisiblePosition = 26
        UltraGridColumn151.Width = 11
        UltraGridColumn152.Header.VisiblePosition = 27
        UltraGridColumn152.Width = 11
        UltraGridColumn153.Header.VisiblePosition = 28
        UltraGridColumn153.Width = 11
        UltraGridColumn154.Header.VisiblePosition = 29
        UltraGridColumn154.Width = 11
        UltraGridColumn155.Header.VisiblePosition = 30
        UltraGridColumn155.Width = 11
        UltraGridColumn156.Header.VisiblePosition = 31
        UltraGridColumn156.Width = 11
        UltraGridColumn157.Header.VisiblePosition = 32
        UltraGridColumn157.Width = 11
        UltraGridColumn158.Header.VisiblePosition = 33
        UltraGridColumn158.Width = 11
        UltraGridColumn159.Header.VisiblePosition = 34
        UltraGridColumn159.Width = 11
        UltraGridColumn160.Header.VisiblePosition = 35
        UltraGridColumn160.Width = 11
        UltraGridColumn161.Header.VisiblePosition = 36
        UltraGridColumn161.Width = 11
        UltraGridColumn162.Header.VisiblePosition = 37
        UltraGridColumn162.Width = 11
        UltraGridColumn163.Header.VisiblePosition = 38
        UltraGridColumn163.Width = 11
        UltraGridColumn164.Header.VisiblePosition = 39
        UltraGridColumn164.Width = 11
        UltraGridColumn165.Header.VisiblePosition = 40
        UltraGridColumn165.Width = 11
        UltraGridColumn166.Header.VisiblePosition = 41
        UltraGridColumn166.Width = 11
        UltraGridColumn167.Header.VisiblePosition = 42
        UltraGridColumn167.Width = 11
        UltraGridColumn168.Header.VisiblePosition = 43
        UltraGridColumn168.Width = 11
        UltraGridColumn169.Header.VisiblePosition = 44
        UltraGridColumn169.Width = 11
        UltraGridColumn170.Header.VisiblePosition = 45
        UltraGridColumn170.Width = 11
        UltraGridColumn171.Header.VisiblePosition = 46
        UltraGridColumn171.Width = 11
        UltraGridColumn172.Header.VisiblePosition = 47
        UltraGridColumn172.Width = 11
        UltraGridColumn173.Header.VisiblePosition = 48
        UltraGridColumn173.Width = 11
        UltraGridColumn174.Header.VisiblePosition = 49
        UltraGridColumn174.Width = 11
        UltraGridColumn175.Header.VisiblePosition = 50
        UltraGridColumn175.Width = 11
        UltraGridColumn176.Header.VisiblePosition = 51
        UltraGridColumn176.Width = 11
        UltraGridColumn177.Header.VisiblePosition = 52
        UltraGridColumn177.Width = 11
        UltraGridColumn178.Header.VisiblePosition = 53
        UltraGridColumn178.Width = 11
        UltraGridColumn179.Header.VisiblePosition = 54
        UltraGridColumn179.Width = 11
        UltraGridColumn180.Header.VisiblePosition = 55
        UltraGridColumn180.Width = 11
        UltraGridColumn181.Header.VisiblePosition = 56
        UltraGridColumn181.Width = 11
        UltraGridColumn182.Header.VisiblePosition = 57
        UltraGridColumn182.Width = 11
        UltraGridColumn183.Header.VisiblePosition = 58
        UltraGridColumn183.Width = 11
        UltraGridColumn184.Header.VisiblePosition = 59
        UltraGridColumn184.Width = 11
        UltraGridColumn185.Header.VisiblePosition = 60
        UltraGridColumn185.Width = 11
        UltraGridColumn186.Header.VisiblePosition = 61
        UltraGridColumn186.Width = 11
        UltraGridColumn187.Header.VisiblePosition = 62
        UltraGridColumn187.Width = 11
        UltraGridColumn188.Header.VisiblePosition = 63
        UltraGridColumn188.Width = 11
        UltraGridColumn189.Header.VisiblePosition = 64
        UltraGridColumn189.Width = 11
        UltraGridColumn190.Header.VisiblePosition = 65
        UltraGridColumn190.Width = 23
        UltraGridColumn191.Header.VisiblePosition = 66
        UltraGridColumn191.Width = 11
        UltraGridColumn192.Header.VisiblePosition = 67
        UltraGridColumn192.Width = 11
        UltraGridColumn193.Header.VisiblePosition = 68
        UltraGridColumn193.Width = 23
        UltraGridColumn194.Header.VisiblePosition = 69
        UltraGridColumn194.Width = 23
        UltraGridColumn195.Header.VisiblePosition = 70
        UltraGridColumn195.Width = 23
        UltraGridColumn196.Header.VisiblePosition = 71
        UltraGridColumn196.Width = 23
        UltraGridColumn197.Header.VisiblePosition = 72
        UltraGridColumn197.Width = 11
        UltraGridColumn198.Header.VisiblePosition = 73
        UltraGridColumn198.Width = 23
        UltraGridColumn199.Header.VisiblePosition = 74
        UltraGridColumn199.Width = 11
        UltraGridColumn200.Header.VisiblePosition = 75
        UltraGridColumn201.Header.VisiblePosition = 77
        UltraGridColumn202.Header.VisiblePosition = 78
        UltraGridColumn203.Header.VisiblePosition = 79
        UltraGridColumn204.Header.VisiblePosition = 80
        UltraGridColumn205.Header.VisiblePosition = 81
        UltraGridColumn206.Header.VisiblePosition = 82
        UltraGridColumn207.Header.VisiblePosition = 83
        UltraGridColumn208.Header.VisiblePosition = 84
        UltraGridColumn209.Header.VisiblePosition = 85
        UltraGridColumn210.Header.VisiblePosition = 86
        UltraGridColumn211.Header.VisiblePosition = 87
        UltraGridColumn212.Header.VisiblePosition = 88
        UltraGridColumn213.Header.VisiblePosition = 89
        UltraGridColumn214.Header.VisiblePosition = 90
        UltraGridColumn215.Header.VisiblePosition = 91
        UltraGridColumn216.Header.VisiblePosition = 92
        UltraGridColumn217.Header.VisiblePosition = 93
        UltraGridColumn218.Header.VisiblePosition = 94
        UltraGridColumn219.Header.VisiblePosition = 76
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203, UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210, UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219})
        UltraGridColumn220.Header.VisiblePosition = 0
        UltraGridColumn221.Header.VisiblePosition = 1
        UltraGridColumn222.Header.VisiblePosition = 2
        UltraGridColumn223.Header.VisiblePosition = 3
        UltraGridColumn224.Header.VisiblePosition = 4
        UltraGridColumn225.Header.VisiblePosition = 5
        UltraGridColumn226.Header.VisiblePosition = 6
        UltraGridColumn227.Header.VisiblePosition = 7
        UltraGridColumn228.Header.VisiblePosition = 8
        UltraGridColumn229.Header.VisiblePosition = 9
        UltraGridColumn230.Header.VisiblePosition = 10
        UltraGridColumn231.Header.VisiblePosition = 11
        UltraGridColumn232.Header.VisiblePosition = 12
        UltraGridColumn233.Header.VisiblePosition = 13
        UltraGridColumn234.Header.VisiblePosition = 14
        UltraGridColumn235.Header.VisiblePosition = 15
        UltraGridColumn236.Header.VisiblePosition = 16
        UltraGridColumn237.Header.VisiblePosition = 17
        UltraGridColumn238.Header.VisiblePosition = 18
        UltraGridColumn239.Header.VisiblePosition = 19
        UltraGridColumn240.Header.VisiblePosition = 20
        UltraGridColumn241.Header.VisiblePosition = 21
        UltraGridColumn242.Header.VisiblePosition = 22
        UltraGridColumn243.Header.VisiblePosition = 23
        UltraGridColumn244.Header.VisiblePosition = 24
        UltraGridColumn245.Header.VisiblePosition = 25
        UltraGridColumn246.Header.VisiblePosition = 26
        UltraGridColumn247.Header.VisiblePosition = 27
        UltraGridColumn248.Header.VisiblePosition = 28
        UltraGridColumn249.Header.VisiblePosition = 29
        UltraGridColumn250.Header.VisiblePosition = 30
        UltraGridColumn251.Header.VisiblePosition = 31
        UltraGridColumn252.Header.VisiblePosition = 32
        UltraGridColumn253.Header.VisiblePosition = 33
        UltraGridColumn254.Header.VisiblePosition = 34
        UltraGridColumn255.Header.VisiblePosition = 35
        UltraGridColumn256.Header.VisiblePosition = 36
        UltraGridColumn257.Header.VisiblePosition = 37
        UltraGridColumn258.Header.VisiblePosition = 38
        UltraGridColumn259.Header.VisiblePosition = 39
        UltraGridColumn260.Header.VisiblePosition = 40
        UltraGridColumn261.Header.VisiblePosition = 41
        UltraGridColumn262.Header.VisiblePosition = 42
        UltraGridColumn263.Header.VisiblePosition = 43
        UltraGridColumn264.Header.VisiblePosition = 44
        UltraGridColumn265.Header.VisiblePosition = 45
        UltraGridColumn266.Header.VisiblePosition = 46
        UltraGridColumn267.Header.VisiblePosition = 47
        UltraGridColumn268.Header.VisiblePosition = 48
        UltraGridColumn269.Header.VisiblePosition = 49
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225, UltraGridColumn226, UltraGridColumn227, UltraGridColumn228, UltraGridColumn229, UltraGridColumn230, UltraGridColumn231, UltraGridColumn232, UltraGridColumn233, UltraGridColumn234, UltraGridColumn235, UltraGridColumn236, UltraGridColumn237, UltraGridColumn238, UltraGridColumn239, UltraGridColumn240, UltraGridColumn241, UltraGridColumn242, UltraGridColumn243, UltraGridColumn244, UltraGridColumn245, UltraGridColumn246, UltraGridColumn247, UltraGridColumn248, UltraGridColumn249, UltraGridColumn250, UltraGridColumn251, UltraGridColumn252, UltraGridColumn253, UltraGridColumn254, UltraGridColumn255, UltraGridColumn256, UltraGridColumn257, UltraGridColumn258, UltraGridColumn259, UltraGridColumn260, UltraGridColumn261, UltraGridColumn262, UltraGridColumn263, UltraGridColumn264, UltraGridColumn265, UltraGridColumn266, UltraGridColumn267, UltraGridColumn268, UltraGridColumn269})
        UltraGridBand5.Hidden = True
        UltraGridColumn270.Header.VisiblePosition = 0
        UltraGridColumn271.Header.VisiblePosition = 1
        UltraGridColumn272.Header.VisiblePosition = 2
        UltraGridColumn273.Header.VisiblePosition = 3
        UltraGridColumn274.Header.VisiblePosition = 4
        UltraGridColumn275.Header.VisiblePosition = 5
        UltraGridColumn276.Header.VisiblePosition = 6
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn270, UltraGridColumn271, UltraGridColumn272, UltraGridColumn273, UltraGridColumn274, UltraGridColumn275, UltraGridColumn276})
        UltraGridColumn277.Header.VisiblePosition = 0
        UltraGridColumn278.Header.VisiblePosition = 1
        UltraGridColumn279.Header.VisiblePosition = 2
        UltraGridColumn280.Header.VisiblePosition = 3
        UltraGridColumn281.Header.VisiblePosition = 4
        UltraGridColumn282.Header.VisiblePosition = 5
        UltraGridColumn283.Header.VisiblePosition = 6
        UltraGridColumn284.Header.VisiblePosition = 7
        UltraGridColumn285.Header.VisiblePosition = 8
        UltraGridColumn286.Header.VisiblePosition = 9
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn277, UltraGridColumn278, UltraGridColumn279, UltraGridColumn280, UltraGridColumn281, UltraGridColumn282, UltraGridColumn283, UltraGridColumn284, UltraGridColumn285, UltraGridColumn286})
        UltraGridColumn287.Header.VisiblePosition = 0
        UltraGridColumn288.Header.VisiblePosition = 1
        UltraGridColumn289.Header.VisiblePosition = 2
        UltraGridColumn290.Header.VisiblePosition = 3
        UltraGridColumn291.Header.VisiblePosition = 4
        UltraGridColumn292.Header.VisiblePosition = 5
        UltraGridColumn293.Header.VisiblePosition = 6
        UltraGridColumn294.Header.VisiblePosition = 7
        UltraGridColumn295.Header.VisiblePosition = 8
        UltraGridColumn296.Header.VisiblePosition = 9
        UltraGridColumn297.Header.VisiblePosition = 10
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn287, UltraGridColumn288, UltraGridColumn289, UltraGridColumn290, UltraGridColumn291, UltraGridColumn292, UltraGridColumn293, UltraGridColumn294, UltraGridColumn295, UltraGridColumn296, UltraGridColumn297})
        Me.DeliveryNotesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.DeliveryNotesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.DeliveryNotesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.DeliveryNotesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.DeliveryNotesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.DeliveryNotesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Appearance6.BackColor2 = System.Drawing.Color.SlateGray
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.Black
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DeliveryNotesGrid.DisplayLayout.Override.HeaderAppearance = Appearance6
        Me.DeliveryNotesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.DeliveryNotesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Appearance8.ForeColor = System.Drawing.Color.Black
        Me.DeliveryNotesGrid.DisplayLayout.Override.RowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Me.DeliveryNotesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Me.DeliveryNotesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance10.BackColor = System.Drawing.Color.SlateGray
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Appearance10.ForeColor = System.Drawing.Color.White
        Me.DeliveryNotesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance10
        Me.DeliveryNotesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryNotesGrid.Location = New System.Drawing.Point(8, 12)
        Me.DeliveryNotesGrid.Name = "ug_albaranes"
        Me.DeliveryNotesGrid.Size = New System.Drawing.Size(946, 369)
        Me.DeliveryNotesGrid.TabIndex = 0
        '
        'DeliveryNotesBindingSource
        '
        Me.DeliveryNotesBindingSource.DataMember = "AlbaranesVenta_Cabecera"
        Me.DeliveryNotesBindingSource.DataSource = Me.DeliveryNotesDataSet
        '
        'DeliveryNotesDataSet
        '
        Me.DeliveryNotesDataSet.DataSetName = "DsAlbaranesGestion"
        Me.DeliveryNotesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.ClickButton6)
        Me.UltraTabPageControl3.Controls.Add(Me.ClickButton7)
        Me.UltraTabPageControl3.Controls.Add(Me.InvoicesGrid)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(966, 422)
        '
        'ClickButton6
        '
        Me.ClickButton6.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton6.CausesValidation = False
        Me.ClickButton6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton6.Location = New System.Drawing.Point(859, 387)
        Me.ClickButton6.Name = "btn_ningunfac"
        Me.ClickButton6.Size = New System.Drawing.Size(95, 28)
        Me.ClickButton6.TabIndex = 73
        Me.ClickButton6.TabStop = False
        Me.ClickButton6.Text = "NINGUNO"
        Me.ClickButton6.UseVisualStyleBackColor = True
        '
        'ClickButton7
        '
        Me.ClickButton7.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton7.CausesValidation = False
        Me.ClickButton7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton7.Location = New System.Drawing.Point(758, 387)
        Me.ClickButton7.Name = "btn_todofac"
        Me.ClickButton7.Size = New System.Drawing.Size(95, 28)
        Me.ClickButton7.TabIndex = 72
        Me.ClickButton7.TabStop = False
        Me.ClickButton7.Text = "TODOS"
        Me.ClickButton7.UseVisualStyleBackColor = True
        '
        'InvoicesGrid
        '
        Me.InvoicesGrid.ArribaAbajo = False
        Me.InvoicesGrid.AsignarLayoutEdicion = False
        Me.InvoicesGrid.AsignarLayoutLectura = True
        Me.InvoicesGrid.BloquearEdicion = False
        Me.InvoicesGrid.DataSource = Me.InvoicesBindingSource
        UltraGridColumn298.Header.VisiblePosition = 0
        UltraGridColumn298.Width = 12
        UltraGridColumn299.Header.VisiblePosition = 1
        UltraGridColumn299.Width = 12
        UltraGridColumn300.Header.VisiblePosition = 2
        UltraGridColumn300.Width = 45
        UltraGridColumn301.Header.VisiblePosition = 3
        UltraGridColumn301.Width = 12
        UltraGridColumn302.Header.VisiblePosition = 4
        UltraGridColumn302.Width = 12
        UltraGridColumn303.Header.VisiblePosition = 5
        UltraGridColumn303.Width = 12
        UltraGridColumn304.Header.VisiblePosition = 6
        UltraGridColumn304.Width = 12
        UltraGridColumn305.Header.VisiblePosition = 7
        UltraGridColumn305.Width = 12
        UltraGridColumn306.Header.VisiblePosition = 8
        UltraGridColumn306.Width = 12
        UltraGridColumn307.Header.VisiblePosition = 9
        UltraGridColumn307.Width = 12
        UltraGridColumn308.Header.VisiblePosition = 10
        UltraGridColumn308.Width = 12
        UltraGridColumn309.Header.VisiblePosition = 11
        UltraGridColumn309.Width = 12
        UltraGridColumn310.Header.VisiblePosition = 12
        UltraGridColumn310.Width = 12
        UltraGridColumn311.Header.VisiblePosition = 13
        UltraGridColumn311.Width = 12
        UltraGridColumn312.Header.VisiblePosition = 14
        UltraGridColumn312.Width = 12
        UltraGridColumn313.Header.VisiblePosition = 15
        UltraGridColumn313.Width = 12
        UltraGridColumn314.Header.VisiblePosition = 16
        UltraGridColumn314.Width = 12
        UltraGridColumn315.Header.VisiblePosition = 17
        UltraGridColumn315.Width = 12
        UltraGridColumn316.Header.VisiblePosition = 18
        UltraGridColumn316.Width = 12
        UltraGridColumn317.Header.VisiblePosition = 19
        UltraGridColumn317.Width = 12
        UltraGridColumn318.Header.VisiblePosition = 20
        UltraGridColumn318.Width = 12
        UltraGridColumn319.Header.VisiblePosition = 21
        UltraGridColumn319.Width = 12
        UltraGridColumn320.Header.VisiblePosition = 22
        UltraGridColumn320.Width = 12
        UltraGridColumn321.Header.VisiblePosition = 23
        UltraGridColumn321.Width = 12
        UltraGridColumn322.Header.VisiblePosition = 24
        UltraGridColumn322.Width = 12
        UltraGridColumn323.Header.VisiblePosition = 25
        UltraGridColumn323.Width = 12
        UltraGridColumn324.Header.VisiblePosition = 26
        UltraGridColumn324.Width = 12
        UltraGridColumn325.Header.VisiblePosition = 27
        UltraGridColumn325.Width = 12
        UltraGridColumn326.Header.VisiblePosition = 28
        UltraGridColumn326.Width = 12
        UltraGridColumn327.Header.VisiblePosition = 29
        UltraGridColumn327.Width = 12
        UltraGridColumn328.Header.VisiblePosition = 30
        UltraGridColumn328.Width = 12
        UltraGridColumn329.Header.VisiblePosition = 31
        UltraGridColumn329.Width = 12
        UltraGridColumn330.Header.VisiblePosition = 32
        UltraGridColumn330.Width = 12
        UltraGridColumn331.Header.VisiblePosition = 33
        UltraGridColumn331.Width = 12
        UltraGridColumn332.Header.VisiblePosition = 34
        UltraGridColumn332.Width = 12
        UltraGridColumn333.Header.VisiblePosition = 35
        UltraGridColumn333.Width = 12
        UltraGridColumn334.Header.VisiblePosition = 36
        UltraGridColumn334.Width = 12
        UltraGridColumn335.Header.VisiblePosition = 37
        UltraGridColumn335.Width = 12
        UltraGridColumn336.Header.VisiblePosition = 38
        UltraGridColumn336.Width = 12
        UltraGridColumn337.Header.VisiblePosition = 39
        UltraGridColumn337.Width = 12
        UltraGridColumn338.Header.VisiblePosition = 40
        UltraGridColumn338.Width = 12
        UltraGridColumn339.Header.VisiblePosition = 41
        UltraGridColumn339.Width = 12
        UltraGridColumn340.Header.VisiblePosition = 42
        UltraGridColumn340.Width = 12
        UltraGridColumn341.Header.VisiblePosition = 43
        UltraGridColumn341.Width = 12
        UltraGridColumn342.Header.VisiblePosition = 44
        UltraGridColumn342.Width = 12
        UltraGridColumn343.Header.VisiblePosition = 45
        UltraGridColumn343.Width = 12
        UltraGridColumn344.Header.VisiblePosition = 46
        UltraGridColumn344.Width = 12
        UltraGridColumn345.Header.VisiblePosition = 47
        UltraGridColumn345.Width = 12
        UltraGridColumn346.Header.VisiblePosition = 48
        UltraGridColumn346.Width = 12
        UltraGridColumn347.Header.VisiblePosition = 49
        UltraGridColumn347.Width = 12
        UltraGridColumn348.Header.VisiblePosition = 50
        UltraGridColumn348.Width = 12
        UltraGridColumn349.Header.VisiblePosition = 51
        UltraGridColumn349.Width = 12
        UltraGridColumn350.Header.VisiblePosition = 52
        UltraGridColumn350.Width = 12
        UltraGridColumn351.Header.VisiblePosition = 53
        UltraGridColumn351.Width = 12
        UltraGridColumn352.Header.VisiblePosition = 54
        UltraGridColumn352.Width = 12
        UltraGridColumn353.Header.VisiblePosition = 55
        UltraGridColumn353.Width = 12
        UltraGridColumn354.Header.VisiblePosition = 56
        UltraGridColumn354.Width = 12
        UltraGridColumn355.Header.VisiblePosition = 57
        UltraGridColumn355.Width = 12
        UltraGridColumn356.Header.VisiblePosition = 58
        UltraGridColumn356.Width = 12
        UltraGridColumn357.Header.VisiblePosition = 59
        UltraGridColumn357.Width = 12
        UltraGridColumn358.Header.VisiblePosition = 60
        UltraGridColumn358.Width = 12
        UltraGridColumn359.Header.VisiblePosition = 61
        UltraGridColumn359.Width = 12
        UltraGridColumn360.Header.VisiblePosition = 62
        UltraGridColumn360.Width = 12
        UltraGridColumn361.Header.VisiblePosition = 63
        UltraGridColumn361.Width = 12
        UltraGridColumn362.Header.VisiblePosition = 64
        UltraGridColumn362.Width = 12
        UltraGridColumn363.Header.VisiblePosition = 65
        UltraGridColumn363.Width = 12
        UltraGridColumn364.Header.VisiblePosition = 66
        UltraGridColumn364.Width = 12
        UltraGridColumn365.Header.VisiblePosition = 67
        UltraGridColumn365.Width = 12
        UltraGridColumn366.Header.VisiblePosition = 68
        UltraGridColumn366.Width = 12
        UltraGridColumn367.Header.VisiblePosition = 69
        UltraGridColumn367.Width = 12
        UltraGridColumn368.Header.VisiblePosition = 70
        UltraGridColumn368.Width = 26
        UltraGridColumn369.Header.VisiblePosition = 71
        UltraGridColumn369.Width = 26
        UltraGridColumn370.Header.VisiblePosition = 72
        UltraGridColumn371.Header.VisiblePosition = 74
        UltraGridColumn372.Header.VisiblePosition = 76
        UltraGridColumn373.Header.VisiblePosition = 77
        UltraGridColumn374.Header.VisiblePosition = 78
        UltraGridColumn375.Header.VisiblePosition = 79
        UltraGridColumn376.Header.VisiblePosition = 80
        UltraGridColumn377.Header.VisiblePosition = 81
        UltraGridColumn378.Header.VisiblePosition = 82
        UltraGridColumn379.Header.VisiblePosition = 83
        UltraGridColumn380.Header.VisiblePosition = 84
        UltraGridColumn381.Header.VisiblePosition = 85
        UltraGridColumn382.Header.VisiblePosition = 86
        UltraGridColumn383.Header.VisiblePosition = 87
        UltraGridColumn384.Header.VisiblePosition = 88
        UltraGridColumn385.Header.VisiblePosition = 89
        UltraGridColumn386.Header.VisiblePosition = 90
        UltraGridColumn387.Header.VisiblePosition = 91
        UltraGridColumn388.Header.VisiblePosition = 92
        UltraGridColumn389.Header.VisiblePosition = 93
        UltraGridColumn390.Header.VisiblePosition = 94
        UltraGridColumn391.Header.VisiblePosition = 95
        UltraGridColumn392.Header.VisiblePosition = 96
        UltraGridColumn393.Header.VisiblePosition = 97
        UltraGridColumn394.Header.VisiblePosition = 98
        UltraGridColumn395.Header.VisiblePosition = 99
        UltraGridColumn396.Header.VisiblePosition = 100
        UltraGridColumn397.Header.VisiblePosition = 101
        UltraGridColumn398.Header.VisiblePosition = 102
        UltraGridColumn399.Header.VisiblePosition = 73
        UltraGridColumn400.Header.VisiblePosition = 75
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn298, UltraGridColumn299, UltraGridColumn300, UltraGridColumn301, UltraGridColumn302, UltraGridColumn303, UltraGridColumn304, UltraGridColumn305, UltraGridColumn306, UltraGridColumn307, UltraGridColumn308, UltraGridColumn309, UltraGridColumn310, UltraGridColumn311, UltraGridColumn312, UltraGridColumn313, UltraGridColumn314, UltraGridColumn315, UltraGridColumn316, UltraGridColumn317, UltraGridColumn318, UltraGridColumn319, UltraGridColumn320, UltraGridColumn321, UltraGridColumn322, UltraGridColumn323, UltraGridColumn324, UltraGridColumn325, UltraGridColumn326, UltraGridColumn327, UltraGridColumn328, UltraGridColumn329, UltraGridColumn330, UltraGridColumn331, UltraGridColumn332, UltraGridColumn333, UltraGridColumn334, UltraGridColumn335, UltraGridColumn336, UltraGridColumn337, UltraGridColumn338, UltraGridColumn339, UltraGridColumn340, UltraGridColumn341, UltraGridColumn342, UltraGridColumn343, UltraGridColumn344, UltraGridColumn345, UltraGridColumn346, UltraGridColumn347, UltraGridColumn348, UltraGridColumn349, UltraGridColumn350, UltraGridColumn351, UltraGridColumn352, UltraGridColumn353, UltraGridColumn354, UltraGridColumn355, UltraGridColumn356, UltraGridColumn357, UltraGridColumn358, UltraGridColumn359, UltraGridColumn360, UltraGridColumn361, UltraGridColumn362, UltraGridColumn363, UltraGridColumn364, UltraGridColumn365, UltraGridColumn366, UltraGridColumn367, UltraGridColumn368, UltraGridColumn369, UltraGridColumn370, UltraGridColumn371, UltraGridColumn372, UltraGridColumn373, UltraGridColumn374, UltraGridColumn375, UltraGridColumn376, UltraGridColumn377, UltraGridColumn378, UltraGridColumn379, UltraGridColumn380, UltraGridColumn381, UltraGridColumn382, UltraGridColumn383, UltraGridColumn384, UltraGridColumn385, UltraGridColumn386, UltraGridColumn387, UltraGridColumn388, UltraGridColumn389, UltraGridColumn390, UltraGridColumn391, UltraGridColumn392, UltraGridColumn393, UltraGridColumn394, UltraGridColumn395, UltraGridColumn396, UltraGridColumn397, UltraGridColumn398, UltraGridColumn399, UltraGridColumn400})
        UltraGridColumn401.Header.VisiblePosition = 0
        UltraGridColumn401.Width = 39
        UltraGridColumn402.Header.VisiblePosition = 1
        UltraGridColumn402.Width = 16
        UltraGridColumn403.Header.VisiblePosition = 2
        UltraGridColumn403.Width = 16
        UltraGridColumn404.Header.VisiblePosition = 3
        UltraGridColumn404.Width = 16
        UltraGridColumn405.Header.VisiblePosition = 4
        UltraGridColumn405.Width = 16
        UltraGridColumn406.Header.VisiblePosition = 5
        UltraGridColumn406.Width = 34
        UltraGridColumn407.Header.VisiblePosition = 6
        UltraGridColumn407.Width = 16
        UltraGridColumn408.Header.VisiblePosition = 7
        UltraGridColumn408.Width = 16
        UltraGridColumn409.Header.VisiblePosition = 8
        UltraGridColumn409.Width = 16
        UltraGridColumn410.Header.VisiblePosition = 9
        UltraGridColumn410.Width = 20
        UltraGridColumn411.Header.VisiblePosition = 10
        UltraGridColumn411.Width = 22
        UltraGridColumn412.Header.VisiblePosition = 11
        UltraGridColumn412.Width = 22
        UltraGridColumn413.Header.VisiblePosition = 12
        UltraGridColumn413.Width = 22
        UltraGridColumn414.Header.VisiblePosition = 13
        UltraGridColumn414.Width = 22
        UltraGridColumn415.Header.VisiblePosition = 14
        UltraGridColumn415.Width = 22
        UltraGridColumn416.Header.VisiblePosition = 15
        UltraGridColumn416.Width = 22
        UltraGridColumn417.Header.VisiblePosition = 16
        UltraGridColumn417.Width = 22
        UltraGridColumn418.Header.VisiblePosition = 17
        UltraGridColumn418.Width = 22
        UltraGridColumn419.Header.VisiblePosition = 18
        UltraGridColumn419.Width = 22
        UltraGridColumn420.Header.VisiblePosition = 19
        UltraGridColumn420.Width = 22
        UltraGridColumn421.Header.VisiblePosition = 20
        UltraGridColumn421.Width = 22
        UltraGridColumn422.Header.VisiblePosition = 21
        UltraGridColumn422.Width = 22
        UltraGridColumn423.Header.VisiblePosition = 22
        UltraGridColumn423.Width = 22
        UltraGridColumn424.Header.VisiblePosition = 23
        UltraGridColumn424.Width = 22
        UltraGridColumn425.Header.VisiblePosition = 24
        UltraGridColumn425.Width = 22
        UltraGridColumn426.Header.VisiblePosition = 25
        UltraGridColumn426.Width = 22
        UltraGridColumn427.Header.VisiblePosition = 26
        UltraGridColumn427.Width = 22
        UltraGridColumn428.Header.VisiblePosition = 27
        UltraGridColumn428.Width = 22
        UltraGridColumn429.Header.VisiblePosition = 28
        UltraGridColumn429.Width = 22
        UltraGridColumn430.Header.VisiblePosition = 29
        UltraGridColumn430.Width = 22
        UltraGridColumn431.Header.VisiblePosition = 30
        UltraGridColumn431.Width = 22
        UltraGridColumn432.Header.VisiblePosition = 31
        UltraGridColumn432.Width = 22
        UltraGridColumn433.Header.VisiblePosition = 32
        UltraGridColumn433.Width = 22
        UltraGridColumn434.Header.VisiblePosition = 33
        UltraGridColumn434.Width = 22
        UltraGridColumn435.Header.VisiblePosition = 34
        UltraGridColumn435.Width = 22
        UltraGridColumn436.Header.VisiblePosition = 35
        UltraGridColumn436.Width = 22
        UltraGridColumn437.Header.VisiblePosition = 36
        UltraGridColumn437.Width = 22
        UltraGridColumn438.Header.VisiblePosition = 37
        UltraGridColumn438.Width = 22
        UltraGridColumn439.Header.VisiblePosition = 38
        UltraGridColumn439.Width = 22
        UltraGridColumn440.Header.VisiblePosition = 39
        UltraGridColumn440.Width = 22
        UltraGridColumn441.Header.VisiblePosition = 40
        UltraGridColumn441.Width = 22
        UltraGridColumn442.Header.VisiblePosition = 41
        UltraGridColumn443.Header.VisiblePosition = 42
        UltraGridColumn444.Header.VisiblePosition = 43
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn401, UltraGridColumn402, UltraGridColumn403, UltraGridColumn404, UltraGridColumn405, UltraGridColumn406, UltraGridColumn407, UltraGridColumn408, UltraGridColumn409, UltraGridColumn410, UltraGridColumn411, UltraGridColumn412, UltraGridColumn413, UltraGridColumn414, UltraGridColumn415, UltraGridColumn416, UltraGridColumn417, UltraGridColumn418, UltraGridColumn419, UltraGridColumn420, UltraGridColumn421, UltraGridColumn422, UltraGridColumn423, UltraGridColumn424, UltraGridColumn425, UltraGridColumn426, UltraGridColumn427, UltraGridColumn428, UltraGridColumn429, UltraGridColumn430, UltraGridColumn431, UltraGridColumn432, UltraGridColumn433, UltraGridColumn434, UltraGridColumn435, UltraGridColumn436, UltraGridColumn437, UltraGridColumn438, UltraGridColumn439, UltraGridColumn440, UltraGridColumn441, UltraGridColumn442, UltraGridColumn443, UltraGridColumn444})
        UltraGridBand10.Hidden = True
        UltraGridColumn445.Header.VisiblePosition = 0
        UltraGridColumn445.Width = 31
        UltraGridColumn446.Header.VisiblePosition = 1
        UltraGridColumn446.Width = 27
        UltraGridColumn447.Header.VisiblePosition = 2
        UltraGridColumn447.Width = 35
        UltraGridColumn448.Header.VisiblePosition = 3
        UltraGridColumn448.Width = 35
        UltraGridColumn449.Header.VisiblePosition = 4
        UltraGridColumn449.Width = 37
        UltraGridColumn450.Header.VisiblePosition = 5
        UltraGridColumn450.Width = 33
        UltraGridColumn451.Header.VisiblePosition = 6
        UltraGridColumn451.Width = 31
        UltraGridColumn452.Header.VisiblePosition = 7
        UltraGridColumn452.Width = 31
        UltraGridColumn453.Header.VisiblePosition = 8
        UltraGridColumn453.Width = 39
        UltraGridColumn454.Header.VisiblePosition = 9
        UltraGridColumn454.Width = 31
        UltraGridColumn455.Header.VisiblePosition = 10
        UltraGridColumn455.Width = 37
        UltraGridColumn456.Header.VisiblePosition = 11
        UltraGridColumn456.Width = 31
        UltraGridColumn457.Header.VisiblePosition = 12
        UltraGridColumn457.Width = 37
        UltraGridColumn458.Header.VisiblePosition = 13
        UltraGridColumn458.Width = 31
        UltraGridColumn459.Header.VisiblePosition = 14
        UltraGridColumn459.Width = 31
        UltraGridColumn460.Header.VisiblePosition = 15
        UltraGridColumn460.Width = 31
        UltraGridColumn461.Header.VisiblePosition = 16
        UltraGridColumn461.Width = 31
        UltraGridColumn462.Header.VisiblePosition = 17
        UltraGridColumn462.Width = 31
        UltraGridColumn463.Header.VisiblePosition = 18
        UltraGridColumn463.Width = 31
        UltraGridColumn464.Header.VisiblePosition = 19
        UltraGridColumn464.Width = 52
        UltraGridColumn465.Header.VisiblePosition = 20
        UltraGridColumn465.Width = 33
        UltraGridColumn466.Header.VisiblePosition = 21
        UltraGridColumn466.Width = 31
        UltraGridColumn467.Header.VisiblePosition = 22
        UltraGridColumn467.Width = 37
        UltraGridColumn468.Header.VisiblePosition = 23
        UltraGridColumn468.Width = 48
        UltraGridColumn469.Header.VisiblePosition = 24
        UltraGridColumn469.Width = 46
        UltraGridColumn470.Header.VisiblePosition = 25
        UltraGridColumn471.Header.VisiblePosition = 26
        UltraGridColumn472.Header.VisiblePosition = 27
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn445, UltraGridColumn446, UltraGridColumn447, UltraGridColumn448, UltraGridColumn449, UltraGridColumn450, UltraGridColumn451, UltraGridColumn452, UltraGridColumn453, UltraGridColumn454, UltraGridColumn455, UltraGridColumn456, UltraGridColumn457, UltraGridColumn458, UltraGridColumn459, UltraGridColumn460, UltraGridColumn461, UltraGridColumn462, UltraGridColumn463, UltraGridColumn464, UltraGridColumn465, UltraGridColumn466, UltraGridColumn467, UltraGridColumn468, UltraGridColumn469, UltraGridColumn470, UltraGridColumn471, UltraGridColumn472})
        UltraGridBand11.Hidden = True
        UltraGridColumn473.Header.VisiblePosition = 0
        UltraGridColumn474.Header.VisiblePosition = 1
        UltraGridColumn475.Header.VisiblePosition = 2
        UltraGridColumn476.Header.VisiblePosition = 3
        UltraGridColumn477.Header.VisiblePosition = 4
        UltraGridBand12.Columns.AddRange(New Object() {UltraGridColumn473, UltraGridColumn474, UltraGridColumn475, UltraGridColumn476, UltraGridColumn477})
        UltraGridColumn478.Header.VisiblePosition = 0
        UltraGridColumn479.Header.VisiblePosition = 1
        UltraGridColumn480.Header.VisiblePosition = 2
        UltraGridColumn481.Header.VisiblePosition = 3
        UltraGridBand13.Columns.AddRange(New Object() {UltraGridColumn478, UltraGridColumn479, UltraGridColumn480, UltraGridColumn481})
        UltraGridColumn482.Header.VisiblePosition = 0
        UltraGridColumn482.Width = 102
        UltraGridColumn483.Header.VisiblePosition = 1
        UltraGridColumn483.Width = 86
        UltraGridColumn484.Header.VisiblePosition = 2
        UltraGridColumn484.Width = 94
        UltraGridColumn485.Header.VisiblePosition = 3
        UltraGridColumn485.Width = 81
        UltraGridColumn486.Header.VisiblePosition = 4
        UltraGridColumn486.Width = 100
        UltraGridColumn487.Header.VisiblePosition = 5
        UltraGridColumn487.Width = 81
        UltraGridColumn488.Header.VisiblePosition = 6
        UltraGridColumn488.Width = 81
        UltraGridColumn489.Header.VisiblePosition = 7
        UltraGridColumn489.Width = 81
        UltraGridColumn490.Header.VisiblePosition = 8
        UltraGridColumn490.Width = 81
        UltraGridColumn491.Header.VisiblePosition = 9
        UltraGridColumn491.Width = 81
        UltraGridColumn492.Header.VisiblePosition = 10
        UltraGridColumn493.Header.VisiblePosition = 11
        UltraGridColumn494.Header.VisiblePosition = 12
        UltraGridBand14.Columns.AddRange(New Object() {UltraGridColumn482, UltraGridColumn483, UltraGridColumn484, UltraGridColumn485, UltraGridColumn486, UltraGridColumn487, UltraGridColumn488, UltraGridColumn489, UltraGridColumn490, UltraGridColumn491, UltraGridColumn492, UltraGridColumn493, UltraGridColumn494})
        UltraGridBand14.Hidden = True
        UltraGridColumn495.Header.VisiblePosition = 0
        UltraGridColumn496.Header.VisiblePosition = 1
        UltraGridColumn497.Header.VisiblePosition = 2
        UltraGridColumn498.Header.VisiblePosition = 3
        UltraGridBand15.Columns.AddRange(New Object() {UltraGridColumn495, UltraGridColumn496, UltraGridColumn497, UltraGridColumn498})
        UltraGridColumn499.Header.VisiblePosition = 0
        UltraGridColumn499.Width = 76
        UltraGridColumn500.Header.VisiblePosition = 1
        UltraGridColumn500.Width = 73
        UltraGridColumn501.Header.VisiblePosition = 2
        UltraGridColumn501.Width = 69
        UltraGridColumn502.Header.VisiblePosition = 3
        UltraGridColumn502.Width = 80
        UltraGridColumn503.Header.VisiblePosition = 4
        UltraGridColumn503.Width = 69
        UltraGridColumn504.Header.VisiblePosition = 5
        UltraGridColumn504.Width = 45
        UltraGridColumn505.Header.VisiblePosition = 6
        UltraGridColumn505.Width = 90
        UltraGridColumn506.Header.VisiblePosition = 7
        UltraGridColumn506.Width = 96
        UltraGridColumn507.Header.VisiblePosition = 8
        UltraGridColumn507.Width = 78
        UltraGridColumn508.Header.VisiblePosition = 9
        UltraGridColumn508.Width = 49
        UltraGridColumn509.Header.VisiblePosition = 10
        UltraGridColumn509.Width = 82
        UltraGridColumn510.Header.VisiblePosition = 11
        UltraGridColumn510.Width = 80
        UltraGridColumn511.Header.VisiblePosition = 12
        UltraGridColumn512.Header.VisiblePosition = 13
        UltraGridColumn513.Header.VisiblePosition = 14
        UltraGridColumn514.Header.VisiblePosition = 15
        UltraGridColumn515.Header.VisiblePosition = 16
        UltraGridColumn516.Header.VisiblePosition = 17
        UltraGridColumn517.Header.VisiblePosition = 18
        UltraGridColumn518.Header.VisiblePosition = 19
        UltraGridBand16.Columns.AddRange(New Object() {UltraGridColumn499, UltraGridColumn500, UltraGridColumn501, UltraGridColumn502, UltraGridColumn503, UltraGridColumn504, UltraGridColumn505, UltraGridColumn506, UltraGridColumn507, UltraGridColumn508, UltraGridColumn509, UltraGridColumn510, UltraGridColumn511, UltraGridColumn512, UltraGridColumn513, UltraGridColumn514, UltraGridColumn515, UltraGridColumn516, UltraGridColumn517, UltraGridColumn518})
        UltraGridBand16.Hidden = True
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand12)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand13)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand14)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand15)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand16)
        Me.InvoicesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Appearance11.BackColor2 = System.Drawing.Color.SlateGray
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Appearance11.ForeColor = System.Drawing.Color.Black
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.InvoicesGrid.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.InvoicesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.InvoicesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Appearance13.ForeColor = System.Drawing.Color.Black
        Me.InvoicesGrid.DisplayLayout.Override.RowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.Lavender
        Me.InvoicesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance14
        Me.InvoicesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance15.BackColor = System.Drawing.Color.SlateGray
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 9.0!
        Appearance15.ForeColor = System.Drawing.Color.White
        Me.InvoicesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance15
        Me.InvoicesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoicesGrid.Location = New System.Drawing.Point(8, 12)
        Me.InvoicesGrid.Name = "ug_facturas"
        Me.InvoicesGrid.Size = New System.Drawing.Size(946, 369)
        Me.InvoicesGrid.TabIndex = 0
        '
        'InvoicesBindingSource
        '
        Me.InvoicesBindingSource.DataMember = "FacturasVenta_Cabecera"
        Me.InvoicesBindingSource.DataSource = Me.InvoicesDataSet
        '
        'InvoicesDataSet
        '
        Me.InvoicesDataSet.DataSetName = "DsFacturasGestion"
        Me.InvoicesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MainTabControl
        '
        Me.MainTabControl.Location = New System.Drawing.Point(0, 0)
        Me.MainTabControl.Name = "ut_com"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(800, 100)
        Me.MainTabControl.TabIndex = 0
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(1, 20)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(796, 77)
        '
        'SecondaryTabControl
        '
        Me.SecondaryTabControl.BackColor = System.Drawing.Color.White
        Me.SecondaryTabControl.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.SecondaryTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.SecondaryTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.SecondaryTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.SecondaryTabControl.Location = New System.Drawing.Point(9, 127)
        Me.SecondaryTabControl.Name = "ut_gestion"
        Me.SecondaryTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.SecondaryTabControl.Size = New System.Drawing.Size(970, 452)
        Me.SecondaryTabControl.TabIndex = 65
        UltraTab1.Key = "Pedidos"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Pedidos"
        UltraTab2.Key = "Albaranes"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Albaranes"
        UltraTab3.Key = "Facturas"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Facturas"
        Me.SecondaryTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(966, 422)
        '
        'NoFocusButton1
        '
        Me.NoFocusButton1.Appearance = Appearance16
        Me.NoFocusButton1.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton1.ConHover = True
        Me.NoFocusButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton1.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.NoFocusButton1.Image = Nothing
        Me.NoFocusButton1.Location = New System.Drawing.Point(19, 13)
        Me.NoFocusButton1.Name = "btn_salir"
        Me.NoFocusButton1.PressedAppearance = Appearance16
        Me.NoFocusButton1.Size = New System.Drawing.Size(138, 40)
        Me.NoFocusButton1.TabIndex = 7
        Me.NoFocusButton1.Text = "SALIR"
        Me.NoFocusButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton1.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'NoFocusButton2
        '
        Me.NoFocusButton2.Appearance = Appearance17
        Me.NoFocusButton2.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton2.ConHover = True
        Me.NoFocusButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton2.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.NoFocusButton2.Image = Nothing
        Me.NoFocusButton2.Location = New System.Drawing.Point(827, 13)
        Me.NoFocusButton2.Name = "btn_enviar"
        Me.NoFocusButton2.PressedAppearance = Appearance17
        Me.NoFocusButton2.Size = New System.Drawing.Size(138, 40)
        Me.NoFocusButton2.TabIndex = 6
        Me.NoFocusButton2.Text = "REENVIAR"
        Me.NoFocusButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton2.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'NoFocusButton3
        '
        Me.NoFocusButton3.Appearance = Appearance18
        Me.NoFocusButton3.BackColor = System.Drawing.Color.Transparent
        Me.NoFocusButton3.ConHover = True
        Me.NoFocusButton3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoFocusButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFocusButton3.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.NoFocusButton3.Image = Nothing
        Me.NoFocusButton3.Location = New System.Drawing.Point(423, 13)
        Me.NoFocusButton3.Name = "btn_ayuda"
        Me.NoFocusButton3.PressedAppearance = Appearance18
        Me.NoFocusButton3.Size = New System.Drawing.Size(138, 40)
        Me.NoFocusButton3.TabIndex = 4
        Me.NoFocusButton3.Text = "AYUDA"
        Me.NoFocusButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoFocusButton3.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(22, 13)
        Me.Label1.Name = "lbl_envio"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(946, 40)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "PROCESANDO ENVIO . . ."
        '
        'TextEditor1
        '
        Me.TextEditor1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditor1.Location = New System.Drawing.Point(142, 73)
        Me.TextEditor1.MaxLength = 5
        Me.TextEditor1.Name = "SerieFinal"
        Me.TextEditor1.Size = New System.Drawing.Size(62, 22)
        Me.TextEditor1.TabIndex = 85
        '
        'TextEditor2
        '
        Me.TextEditor2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditor2.Location = New System.Drawing.Point(142, 43)
        Me.TextEditor2.MaxLength = 5
        Me.TextEditor2.Name = "SerieInicial"
        Me.TextEditor2.Size = New System.Drawing.Size(62, 22)
        Me.TextEditor2.TabIndex = 84
        '
        'TextEditor3
        '
        Me.TextEditor3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEditor3.Location = New System.Drawing.Point(142, 13)
        Me.TextEditor3.MaxLength = 6
        Me.TextEditor3.Name = "ClienteInicial"
        Me.TextEditor3.Size = New System.Drawing.Size(62, 22)
        Me.TextEditor3.TabIndex = 83
        '
        'ClickButton10
        '
        Me.ClickButton10.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton10.CausesValidation = False
        Me.ClickButton10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton10.Location = New System.Drawing.Point(210, 13)
        Me.ClickButton10.Name = "BuscarCliente1"
        Me.ClickButton10.Size = New System.Drawing.Size(45, 23)
        Me.ClickButton10.TabIndex = 98
        Me.ClickButton10.TabStop = False
        Me.ClickButton10.Text = ". . ."
        Me.ClickButton10.UseVisualStyleBackColor = True
        '
        'ClickButton3
        '
        Me.ClickButton3.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton3.CausesValidation = False
        Me.ClickButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton3.Location = New System.Drawing.Point(725, 73)
        Me.ClickButton3.Name = "btn_recargar"
        Me.ClickButton3.Size = New System.Drawing.Size(221, 27)
        Me.ClickButton3.TabIndex = 7
        Me.ClickButton3.TabStop = False
        Me.ClickButton3.Text = "BUSCAR"
        Me.ClickButton3.UseVisualStyleBackColor = True
        '
        'LabelFormat2
        '
        Me.LabelFormat2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat2.Location = New System.Drawing.Point(261, 13)
        Me.LabelFormat2.Name = "DescCliente1"
        Me.LabelFormat2.Size = New System.Drawing.Size(383, 22)
        Me.LabelFormat2.TabIndex = 97
        Me.LabelFormat2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormat2.Value = Nothing
        Me.LabelFormat2.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(29, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 23)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "Código Cliente"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClickButton11
        '
        Me.ClickButton11.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton11.CausesValidation = False
        Me.ClickButton11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton11.Location = New System.Drawing.Point(210, 73)
        Me.ClickButton11.Name = "BuscarSerie2"
        Me.ClickButton11.Size = New System.Drawing.Size(45, 23)
        Me.ClickButton11.TabIndex = 93
        Me.ClickButton11.TabStop = False
        Me.ClickButton11.Text = ". . ."
        Me.ClickButton11.UseVisualStyleBackColor = True
        '
        'LabelFormat3
        '
        Me.LabelFormat3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat3.Location = New System.Drawing.Point(261, 73)
        Me.LabelFormat3.Name = "DescSerie2"
        Me.LabelFormat3.Size = New System.Drawing.Size(383, 22)
        Me.LabelFormat3.TabIndex = 92
        Me.LabelFormat3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormat3.Value = Nothing
        Me.LabelFormat3.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(29, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 23)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "Serie Final"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClickButton12
        '
        Me.ClickButton12.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton12.CausesValidation = False
        Me.ClickButton12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton12.Location = New System.Drawing.Point(210, 43)
        Me.ClickButton12.Name = "BuscarSerie1"
        Me.ClickButton12.Size = New System.Drawing.Size(45, 23)
        Me.ClickButton12.TabIndex = 90
        Me.ClickButton12.TabStop = False
        Me.ClickButton12.Text = ". . ."
        Me.ClickButton12.UseVisualStyleBackColor = True
        '
        'LabelFormat4
        '
        Me.LabelFormat4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat4.Location = New System.Drawing.Point(261, 43)
        Me.LabelFormat4.Name = "DescSerie1"
        Me.LabelFormat4.Size = New System.Drawing.Size(383, 22)
        Me.LabelFormat4.TabIndex = 89
        Me.LabelFormat4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormat4.Value = Nothing
        Me.LabelFormat4.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(29, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 23)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "Serie Inicial"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClickButton8
        '
        Me.ClickButton8.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton8.CausesValidation = False
        Me.ClickButton8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton8.Location = New System.Drawing.Point(900, 43)
        Me.ClickButton8.Name = "BuscarFec2"
        Me.ClickButton8.Size = New System.Drawing.Size(46, 23)
        Me.ClickButton8.TabIndex = 65
        Me.ClickButton8.TabStop = False
        Me.ClickButton8.Tag = "2"
        Me.ClickButton8.Text = ". . ."
        Me.ClickButton8.UseVisualStyleBackColor = True
        '
        'ClickButton9
        '
        Me.ClickButton9.BackColor = System.Drawing.Color.Transparent
        Me.ClickButton9.CausesValidation = False
        Me.ClickButton9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickButton9.Location = New System.Drawing.Point(900, 13)
        Me.ClickButton9.Name = "BuscarFec1"
        Me.ClickButton9.Size = New System.Drawing.Size(46, 23)
        Me.ClickButton9.TabIndex = 64
        Me.ClickButton9.TabStop = False
        Me.ClickButton9.Tag = "1"
        Me.ClickButton9.Text = ". . ."
        Me.ClickButton9.UseVisualStyleBackColor = True
        '
        'LabelFormat1
        '
        Me.LabelFormat1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormat1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormat1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormat1.Location = New System.Drawing.Point(810, 43)
        Me.LabelFormat1.Name = "FechaFinal"
        Me.LabelFormat1.Size = New System.Drawing.Size(84, 23)
        Me.LabelFormat1.TabIndex = 67
        Me.LabelFormat1.Text = "99/99/9999"
        Me.LabelFormat1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFormat1.Value = "99/99/9999"
        Me.LabelFormat1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(725, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 23)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "Fecha Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FechaInicial
        '
        Me.FechaInicial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(810, 13)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(84, 23)
        Me.FechaInicial.TabIndex = 63
        Me.FechaInicial.Text = "99/99/9999"
        Me.FechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaInicial.Value = "99/99/9999"
        Me.FechaInicial.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(725, 13)
        Me.Label4.Name = "LblFecha"
        Me.Label4.Size = New System.Drawing.Size(79, 23)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Fecha Inicial"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.TextEditor1)
        Me.Panel1.Controls.Add(Me.LabelFormat2)
        Me.Panel1.Controls.Add(Me.TextEditor2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TextEditor3)
        Me.Panel1.Controls.Add(Me.FechaInicial)
        Me.Panel1.Controls.Add(Me.ClickButton10)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.ClickButton3)
        Me.Panel1.Controls.Add(Me.LabelFormat1)
        Me.Panel1.Controls.Add(Me.ClickButton9)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.ClickButton8)
        Me.Panel1.Controls.Add(Me.ClickButton11)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.LabelFormat3)
        Me.Panel1.Controls.Add(Me.LabelFormat4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ClickButton12)
        Me.Panel1.Location = New System.Drawing.Point(9, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(970, 113)
        Me.Panel1.TabIndex = 70
        '
        'FormReenvioGestion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(987, 656)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormReenvioGestion"
        Me.Text = "REENVIAR DATOS DE GESTION"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.OrdersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.DeliveryNotesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNotesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.InvoicesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondaryTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SecondaryTabControl.ResumeLayout(False)
        CType(Me.TextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
