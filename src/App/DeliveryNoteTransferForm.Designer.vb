<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DeliveryNoteTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AlbaranesVenta_Cabecera", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva1")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva1")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec1")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base1")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva1")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec1")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva2")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva2")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec2")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base2")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva2")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec2")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva3")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva3")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec3")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base3")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva3")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec3")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva4")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva4")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec4")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base4")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva4")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec4")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva5")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva5")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec5")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base5")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva5")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec5")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Bases")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ivas")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Rec")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Albaran")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delegacion")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Agencia_Transporte")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran1")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran2")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran3")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran4")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran5")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Cliente")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Cliente")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Cliente")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Delegacion")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Delegacion")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Delegacion")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Delegacion")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Delegacion")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Delegacion")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Delegacion")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Envio")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Bultos")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Punto_Verde")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Facturado")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Factura")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Factura")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_NO_Valorado")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_Comunicaciones")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibido_Comunicaciones")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_TPV")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aceptar_Credito_Superado")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_Tpv")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_UPC")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_PMC")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tarifa_Venta")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectidicada_Serie")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_NumFactura")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Fecha")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Importe")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto1")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto2")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto3")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Delegacion")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Delegacion")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil_Delegacion")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Delegacion")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera", 0)
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Almacen")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Lote")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Lote")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Representante")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_PMC")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Recargo")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_UPC")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Punto_Verde")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Punto_Verde")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde_IncluidoEnPrecio")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_PMC")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_UPC")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_PMC_Unitario")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_UPC_Unitario")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Con_Trazabilidad")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Pedido")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Pedido")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Traspasadas_Pedido")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_TPV")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_Tpv")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada")
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Actual")
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desglosado")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Sistema")
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Sistema")
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas")
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas")
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AlbaranesVenta_Cabecera", -1)
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva1")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva1")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec1")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base1")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva1")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec1")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva2")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva2")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec2")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base2")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva2")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec2")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva3")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva3")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec3")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base3")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva3")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec3")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva4")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva4")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec4")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base4")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva4")
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec4")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva5")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva5")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec5")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base5")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva5")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec5")
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Bases")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ivas")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Rec")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Albaran")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delegacion")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Agencia_Transporte")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran1")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran2")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran3")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran4")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran5")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Cliente")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Cliente")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Cliente")
        Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Delegacion")
        Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Delegacion")
        Dim UltraGridColumn230 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Delegacion")
        Dim UltraGridColumn231 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Delegacion")
        Dim UltraGridColumn232 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Delegacion")
        Dim UltraGridColumn233 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Delegacion")
        Dim UltraGridColumn234 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Delegacion")
        Dim UltraGridColumn235 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia")
        Dim UltraGridColumn236 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Envio")
        Dim UltraGridColumn237 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Bultos")
        Dim UltraGridColumn238 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Punto_Verde")
        Dim UltraGridColumn239 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Facturado")
        Dim UltraGridColumn240 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Factura")
        Dim UltraGridColumn241 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Factura")
        Dim UltraGridColumn242 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn243 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_NO_Valorado")
        Dim UltraGridColumn244 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_Comunicaciones")
        Dim UltraGridColumn245 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibido_Comunicaciones")
        Dim UltraGridColumn246 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_TPV")
        Dim UltraGridColumn247 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aceptar_Credito_Superado")
        Dim UltraGridColumn248 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_Tpv")
        Dim UltraGridColumn249 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_UPC")
        Dim UltraGridColumn250 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_PMC")
        Dim UltraGridColumn251 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tarifa_Venta")
        Dim UltraGridColumn252 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectidicada_Serie")
        Dim UltraGridColumn253 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_NumFactura")
        Dim UltraGridColumn254 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Fecha")
        Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Importe")
        Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto1")
        Dim UltraGridColumn257 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto2")
        Dim UltraGridColumn258 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto3")
        Dim UltraGridColumn259 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn260 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn261 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil")
        Dim UltraGridColumn262 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim UltraGridColumn263 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim UltraGridColumn264 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Delegacion")
        Dim UltraGridColumn265 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Delegacion")
        Dim UltraGridColumn266 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil_Delegacion")
        Dim UltraGridColumn267 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Delegacion")
        Dim UltraGridColumn268 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera", 0)
        Dim UltraGridColumn269 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn270 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn271 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn272 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn273 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Almacen")
        Dim UltraGridColumn274 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn275 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn276 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn277 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Lote")
        Dim UltraGridColumn278 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Lote")
        Dim UltraGridColumn279 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn280 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn281 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn282 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde")
        Dim UltraGridColumn283 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn284 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim UltraGridColumn285 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn286 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Representante")
        Dim UltraGridColumn287 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_PMC")
        Dim UltraGridColumn288 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn289 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Recargo")
        Dim UltraGridColumn290 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_UPC")
        Dim UltraGridColumn291 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Punto_Verde")
        Dim UltraGridColumn292 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Punto_Verde")
        Dim UltraGridColumn293 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde_IncluidoEnPrecio")
        Dim UltraGridColumn294 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_PMC")
        Dim UltraGridColumn295 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_UPC")
        Dim UltraGridColumn296 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_PMC_Unitario")
        Dim UltraGridColumn297 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_UPC_Unitario")
        Dim UltraGridColumn298 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Con_Trazabilidad")
        Dim UltraGridColumn299 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Pedido")
        Dim UltraGridColumn300 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
        Dim UltraGridColumn301 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Pedido")
        Dim UltraGridColumn302 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Traspasadas_Pedido")
        Dim UltraGridColumn303 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_TPV")
        Dim UltraGridColumn304 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_Tpv")
        Dim UltraGridColumn305 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn306 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn307 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim UltraGridColumn308 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
        Dim UltraGridColumn309 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn310 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada")
        Dim UltraGridColumn311 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Actual")
        Dim UltraGridColumn312 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desglosado")
        Dim UltraGridColumn313 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn314 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Sistema")
        Dim UltraGridColumn315 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Sistema")
        Dim UltraGridColumn316 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas")
        Dim UltraGridColumn317 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas")
        Dim UltraGridColumn318 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn319 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn320 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn321 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn322 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn323 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn324 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn325 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn326 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn327 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn328 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn329 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn330 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn331 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn332 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn333 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn334 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn335 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn336 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn337 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn338 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn339 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn340 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn341 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn342 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn343 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim UltraGridColumn344 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn345 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn346 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TargetGrid = New CapaUtil.TellaNoGrid()
        Me.DeliveryNotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeliveryNotesData = New CapaDatos_Gestion.DsAlbaranesGestion()
        Me.SourceGrid = New CapaUtil.TellaNoGrid()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RemoveOneButton = New CapaUtil.TellaNoBotonClick()
        Me.RemoveAllButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectAllButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectOneButton = New CapaUtil.TellaNoBotonClick()
        Me.LoadButton = New CapaUtil.TellaNoBotonClick()
        Me.SerieTextEditor2 = New CapaUtil.TellaNoEditorTexto()
        Me.SerieTextEditor1 = New CapaUtil.TellaNoEditorTexto()
        Me.DateEditor2 = New CapaUtil.TellaNoEditorFecha()
        Me.DateEditor1 = New CapaUtil.TellaNoEditorFecha()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RoutePathLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.RoutePathButton = New CapaUtil.TellaNoBotonClick()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CustomerSearch2Button = New CapaUtil.TellaNoBotonBuscador()
        Me.CustomerName2Label = New CapaUtil.TellaNoLabelAsociado()
        Me.CustomerUnit2Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CustomerSearch1Button = New CapaUtil.TellaNoBotonBuscador()
        Me.CustomerName1Label = New CapaUtil.TellaNoLabelAsociado()
        Me.CustomerUnit1Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SeriesName1Label = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SeriesSearch1Button = New CapaUtil.TellaNoBotonBuscador()
        Me.CodeUnit2Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SeriesName2Label = New CapaUtil.TellaNoLabelAsociado()
        Me.CodeUnit1Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.SeriesSearch2Button = New CapaUtil.TellaNoBotonBuscador()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShippingStatusLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.TransferButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TargetGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNotesData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerieTextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerieTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerUnit2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerUnit1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeUnit2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeUnit1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.TransferButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 519)
        Me.PanelPie.Size = New System.Drawing.Size(1028, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ShippingStatusLabel)
        Me.PanelPpal.Controls.Add(Me.GroupBox1)
        Me.PanelPpal.Size = New System.Drawing.Size(1028, 588)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ShippingStatusLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.TargetGrid)
        Me.GroupBox1.Controls.Add(Me.SourceGrid)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.RemoveOneButton)
        Me.GroupBox1.Controls.Add(Me.RemoveAllButton)
        Me.GroupBox1.Controls.Add(Me.SelectAllButton)
        Me.GroupBox1.Controls.Add(Me.SelectOneButton)
        Me.GroupBox1.Controls.Add(Me.LoadButton)
        Me.GroupBox1.Controls.Add(Me.SerieTextEditor2)
        Me.GroupBox1.Controls.Add(Me.SerieTextEditor1)
        Me.GroupBox1.Controls.Add(Me.DateEditor2)
        Me.GroupBox1.Controls.Add(Me.DateEditor1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.RoutePathLabel)
        Me.GroupBox1.Controls.Add(Me.RoutePathButton)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.CustomerSearch2Button)
        Me.GroupBox1.Controls.Add(Me.CustomerName2Label)
        Me.GroupBox1.Controls.Add(Me.CustomerUnit2Editor)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.CustomerSearch1Button)
        Me.GroupBox1.Controls.Add(Me.CustomerName1Label)
        Me.GroupBox1.Controls.Add(Me.CustomerUnit1Editor)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.SeriesName1Label)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.SeriesSearch1Button)
        Me.GroupBox1.Controls.Add(Me.CodeUnit2Editor)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.SeriesName2Label)
        Me.GroupBox1.Controls.Add(Me.CodeUnit1Editor)
        Me.GroupBox1.Controls.Add(Me.SeriesSearch2Button)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1016, 466)
        Me.GroupBox1.TabIndex = 466
        Me.GroupBox1.TabStop = False
        '
        'TargetGrid
        '
        Me.TargetGrid.ArribaAbajo = False
        Me.TargetGrid.AsignarLayoutEdicion = False
        Me.TargetGrid.AsignarLayoutLectura = False
        Me.TargetGrid.BloquearEdicion = False
        Me.TargetGrid.DataSource = Me.DeliveryNotesBindingSource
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
        UltraGridColumn73.Header.VisiblePosition = 73
        UltraGridColumn74.Header.VisiblePosition = 74
        UltraGridColumn75.Header.VisiblePosition = 75
        UltraGridColumn76.Header.VisiblePosition = 76
        UltraGridColumn77.Header.VisiblePosition = 77
        UltraGridColumn78.Header.VisiblePosition = 78
        UltraGridColumn79.Header.VisiblePosition = 79
        UltraGridColumn80.Header.VisiblePosition = 80
        UltraGridColumn81.Header.VisiblePosition = 81
        UltraGridColumn82.Header.VisiblePosition = 82
        UltraGridColumn83.Header.VisiblePosition = 83
        UltraGridColumn84.Header.VisiblePosition = 84
        UltraGridColumn85.Header.VisiblePosition = 85
        UltraGridColumn86.Header.VisiblePosition = 86
        UltraGridColumn87.Header.VisiblePosition = 87
        UltraGridColumn88.Header.VisiblePosition = 88
        UltraGridColumn89.Header.VisiblePosition = 89
        UltraGridColumn90.Header.VisiblePosition = 90
        UltraGridColumn91.Header.VisiblePosition = 91
        UltraGridColumn92.Header.VisiblePosition = 92
        UltraGridColumn93.Header.VisiblePosition = 93
        UltraGridColumn94.Header.VisiblePosition = 94
        UltraGridColumn95.Header.VisiblePosition = 72
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95})
        UltraGridColumn96.Header.VisiblePosition = 0
        UltraGridColumn97.Header.VisiblePosition = 1
        UltraGridColumn98.Header.VisiblePosition = 2
        UltraGridColumn99.Header.VisiblePosition = 3
        UltraGridColumn100.Header.VisiblePosition = 4
        UltraGridColumn101.Header.VisiblePosition = 5
        UltraGridColumn102.Header.VisiblePosition = 6
        UltraGridColumn103.Header.VisiblePosition = 7
        UltraGridColumn104.Header.VisiblePosition = 8
        UltraGridColumn105.Header.VisiblePosition = 9
        UltraGridColumn106.Header.VisiblePosition = 10
        UltraGridColumn107.Header.VisiblePosition = 11
        UltraGridColumn108.Header.VisiblePosition = 12
        UltraGridColumn109.Header.VisiblePosition = 13
        UltraGridColumn110.Header.VisiblePosition = 14
        UltraGridColumn111.Header.VisiblePosition = 15
        UltraGridColumn112.Header.VisiblePosition = 16
        UltraGridColumn113.Header.VisiblePosition = 17
        UltraGridColumn114.Header.VisiblePosition = 18
        UltraGridColumn115.Header.VisiblePosition = 19
        UltraGridColumn116.Header.VisiblePosition = 20
        UltraGridColumn117.Header.VisiblePosition = 21
        UltraGridColumn118.Header.VisiblePosition = 22
        UltraGridColumn119.Header.VisiblePosition = 23
        UltraGridColumn120.Header.VisiblePosition = 24
        UltraGridColumn121.Header.VisiblePosition = 25
        UltraGridColumn122.Header.VisiblePosition = 26
        UltraGridColumn123.Header.VisiblePosition = 27
        UltraGridColumn124.Header.VisiblePosition = 28
        UltraGridColumn125.Header.VisiblePosition = 29
        UltraGridColumn126.Header.VisiblePosition = 30
        UltraGridColumn127.Header.VisiblePosition = 31
        UltraGridColumn128.Header.VisiblePosition = 32
        UltraGridColumn129.Header.VisiblePosition = 33
        UltraGridColumn130.Header.VisiblePosition = 34
        UltraGridColumn131.Header.VisiblePosition = 35
        UltraGridColumn132.Header.VisiblePosition = 36
        UltraGridColumn133.Header.VisiblePosition = 37
        UltraGridColumn134.Header.VisiblePosition = 38
        UltraGridColumn135.Header.VisiblePosition = 39
        UltraGridColumn136.Header.VisiblePosition = 40
        UltraGridColumn137.Header.VisiblePosition = 42
        UltraGridColumn138.Header.VisiblePosition = 43
        UltraGridColumn139.Header.VisiblePosition = 44
        UltraGridColumn140.Header.VisiblePosition = 45
        UltraGridColumn141.Header.VisiblePosition = 47
        UltraGridColumn142.Header.VisiblePosition = 48
        UltraGridColumn143.Header.VisiblePosition = 41
        UltraGridColumn144.Header.VisiblePosition = 46
        UltraGridColumn145.Header.VisiblePosition = 49
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145})
        UltraGridColumn146.Header.VisiblePosition = 0
        UltraGridColumn147.Header.VisiblePosition = 1
        UltraGridColumn148.Header.VisiblePosition = 2
        UltraGridColumn149.Header.VisiblePosition = 3
        UltraGridColumn150.Header.VisiblePosition = 4
        UltraGridColumn151.Header.VisiblePosition = 5
        UltraGridColumn152.Header.VisiblePosition = 6
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn151, UltraGridColumn152})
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
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162})
        UltraGridColumn163.Header.VisiblePosition = 0
        UltraGridColumn164.Header.VisiblePosition = 1
        UltraGridColumn165.Header.VisiblePosition = 2
        UltraGridColumn166.Header.VisiblePosition = 3
        UltraGridColumn167.Header.VisiblePosition = 4
        UltraGridColumn168.Header.VisiblePosition = 5
        UltraGridColumn169.Header.VisiblePosition = 6
        UltraGridColumn170.Header.VisiblePosition = 7
        UltraGridColumn171.Header.VisiblePosition = 8
        UltraGridColumn172.Header.VisiblePosition = 9
        UltraGridColumn173.Header.VisiblePosition = 10
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173})
        Me.TargetGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TargetGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.TargetGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.TargetGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.TargetGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Appearance1.BackColor = System.Drawing.Color.Navy
        Appearance1.ForeColor = System.Drawing.Color.White
        Me.TargetGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance1
        Me.TargetGrid.Location = New System.Drawing.Point(535, 229)
        Me.TargetGrid.Name = "Grid2"
        Me.TargetGrid.Size = New System.Drawing.Size(459, 220)
        Me.TargetGrid.TabIndex = 490
        '
        'DeliveryNotesBindingSource
        '
        Me.DeliveryNotesBindingSource.DataMember = "AlbaranesVenta_Cabecera"
        Me.DeliveryNotesBindingSource.DataSource = Me.DeliveryNotesData
        '
        'DeliveryNotesData
        '
        Me.DeliveryNotesData.DataSetName = "DsAlbaranesGestion"
        Me.DeliveryNotesData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SourceGrid
        '
        Me.SourceGrid.ArribaAbajo = False
        Me.SourceGrid.AsignarLayoutEdicion = False
        Me.SourceGrid.AsignarLayoutLectura = False
        Me.SourceGrid.BloquearEdicion = False
        Me.SourceGrid.DataSource = Me.DeliveryNotesBindingSource
        UltraGridColumn174.Header.VisiblePosition = 0
        UltraGridColumn175.Header.VisiblePosition = 1
        UltraGridColumn176.Header.VisiblePosition = 2
        UltraGridColumn177.Header.VisiblePosition = 3
        UltraGridColumn178.Header.VisiblePosition = 4
        UltraGridColumn179.Header.VisiblePosition = 5
        UltraGridColumn180.Header.VisiblePosition = 6
        UltraGridColumn181.Header.VisiblePosition = 7
        UltraGridColumn182.Header.VisiblePosition = 8
        UltraGridColumn183.Header.VisiblePosition = 9
        UltraGridColumn184.Header.VisiblePosition = 10
        UltraGridColumn185.Header.VisiblePosition = 11
        UltraGridColumn186.Header.VisiblePosition = 12
        UltraGridColumn187.Header.VisiblePosition = 13
        UltraGridColumn188.Header.VisiblePosition = 14
        UltraGridColumn189.Header.VisiblePosition = 15
        UltraGridColumn190.Header.VisiblePosition = 16
        UltraGridColumn191.Header.VisiblePosition = 17
        UltraGridColumn192.Header.VisiblePosition = 18
        UltraGridColumn193.Header.VisiblePosition = 19
        UltraGridColumn194.Header.VisiblePosition = 20
        UltraGridColumn195.Header.VisiblePosition = 21
        UltraGridColumn196.Header.VisiblePosition = 22
        UltraGridColumn197.Header.VisiblePosition = 23
        UltraGridColumn198.Header.VisiblePosition = 24
        UltraGridColumn199.Header.VisiblePosition = 25
        UltraGridColumn200.Header.VisiblePosition = 26
        UltraGridColumn201.Header.VisiblePosition = 27
        UltraGridColumn202.Header.VisiblePosition = 28
        UltraGridColumn203.Header.VisiblePosition = 29
        UltraGridColumn204.Header.VisiblePosition = 30
        UltraGridColumn205.Header.VisiblePosition = 31
        UltraGridColumn206.Header.VisiblePosition = 32
        UltraGridColumn207.Header.VisiblePosition = 33
        UltraGridColumn208.Header.VisiblePosition = 34
        UltraGridColumn209.Header.VisiblePosition = 35
        UltraGridColumn210.Header.VisiblePosition = 36
        UltraGridColumn211.Header.VisiblePosition = 37
        UltraGridColumn212.Header.VisiblePosition = 38
        UltraGridColumn213.Header.VisiblePosition = 39
        UltraGridColumn214.Header.VisiblePosition = 40
        UltraGridColumn215.Header.VisiblePosition = 41
        UltraGridColumn216.Header.VisiblePosition = 42
        UltraGridColumn217.Header.VisiblePosition = 43
        UltraGridColumn218.Header.VisiblePosition = 44
        UltraGridColumn219.Header.VisiblePosition = 45
        UltraGridColumn220.Header.VisiblePosition = 46
        UltraGridColumn221.Header.VisiblePosition = 47
        UltraGridColumn222.Header.VisiblePosition = 48
        UltraGridColumn223.Header.VisiblePosition = 49
        UltraGridColumn224.Header.VisiblePosition = 50
        UltraGridColumn225.Header.VisiblePosition = 51
        UltraGridColumn226.Header.VisiblePosition = 52
        UltraGridColumn227.Header.VisiblePosition = 53
        UltraGridColumn228.Header.VisiblePosition = 54
        UltraGridColumn229.Header.VisiblePosition = 55
        UltraGridColumn230.Header.VisiblePosition = 56
        UltraGridColumn231.Header.VisiblePosition = 57
        UltraGridColumn232.Header.VisiblePosition = 58
        UltraGridColumn233.Header.VisiblePosition = 59
        UltraGridColumn234.Header.VisiblePosition = 60
        UltraGridColumn235.Header.VisiblePosition = 61
        UltraGridColumn236.Header.VisiblePosition = 62
        UltraGridColumn237.Header.VisiblePosition = 63
        UltraGridColumn238.Header.VisiblePosition = 64
        UltraGridColumn239.Header.VisiblePosition = 65
        UltraGridColumn240.Header.VisiblePosition = 66
        UltraGridColumn241.Header.VisiblePosition = 67
        UltraGridColumn242.Header.VisiblePosition = 68
        UltraGridColumn243.Header.VisiblePosition = 69
        UltraGridColumn244.Header.VisiblePosition = 70
        UltraGridColumn245.Header.VisiblePosition = 71
        UltraGridColumn246.Header.VisiblePosition = 73
        UltraGridColumn247.Header.VisiblePosition = 74
        UltraGridColumn248.Header.VisiblePosition = 75
        UltraGridColumn249.Header.VisiblePosition = 76
        UltraGridColumn250.Header.VisiblePosition = 77
        UltraGridColumn251.Header.VisiblePosition = 78
        UltraGridColumn252.Header.VisiblePosition = 79
        UltraGridColumn253.Header.VisiblePosition = 80
        UltraGridColumn254.Header.VisiblePosition = 81
        UltraGridColumn255.Header.VisiblePosition = 82
        UltraGridColumn256.Header.VisiblePosition = 83
        UltraGridColumn257.Header.VisiblePosition = 84
        UltraGridColumn258.Header.VisiblePosition = 85
        UltraGridColumn259.Header.VisiblePosition = 86
        UltraGridColumn260.Header.VisiblePosition = 87
        UltraGridColumn261.Header.VisiblePosition = 88
        UltraGridColumn262.Header.VisiblePosition = 89
        UltraGridColumn263.Header.VisiblePosition = 90
        UltraGridColumn264.Header.VisiblePosition = 91
        UltraGridColumn265.Header.VisiblePosition = 92
        UltraGridColumn266.Header.VisiblePosition = 93
        UltraGridColumn267.Header.VisiblePosition = 94
        UltraGridColumn268.Header.VisiblePosition = 72
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203, UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210, UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225, UltraGridColumn226, UltraGridColumn227, UltraGridColumn228, UltraGridColumn229, UltraGridColumn230, UltraGridColumn231, UltraGridColumn232, UltraGridColumn233, UltraGridColumn234, UltraGridColumn235, UltraGridColumn236, UltraGridColumn237, UltraGridColumn238, UltraGridColumn239, UltraGridColumn240, UltraGridColumn241, UltraGridColumn242, UltraGridColumn243, UltraGridColumn244, UltraGridColumn245, UltraGridColumn246, UltraGridColumn247, UltraGridColumn248, UltraGridColumn249, UltraGridColumn250, UltraGridColumn251, UltraGridColumn252, UltraGridColumn253, UltraGridColumn254, UltraGridColumn255, UltraGridColumn256, UltraGridColumn257, UltraGridColumn258, UltraGridColumn259, UltraGridColumn260, UltraGridColumn261, UltraGridColumn262, UltraGridColumn263, UltraGridColumn264, UltraGridColumn265, UltraGridColumn266, UltraGridColumn267, UltraGridColumn268})
        UltraGridColumn269.Header.VisiblePosition = 0
        UltraGridColumn270.Header.VisiblePosition = 1
        UltraGridColumn271.Header.VisiblePosition = 2
        UltraGridColumn272.Header.VisiblePosition = 3
        UltraGridColumn273.Header.VisiblePosition = 4
        UltraGridColumn274.Header.VisiblePosition = 5
        UltraGridColumn275.Header.VisiblePosition = 6
        UltraGridColumn276.Header.VisiblePosition = 7
        UltraGridColumn277.Header.VisiblePosition = 8
        UltraGridColumn278.Header.VisiblePosition = 9
        UltraGridColumn279.Header.VisiblePosition = 10
        UltraGridColumn280.Header.VisiblePosition = 11
        UltraGridColumn281.Header.VisiblePosition = 12
        UltraGridColumn282.Header.VisiblePosition = 13
        UltraGridColumn283.Header.VisiblePosition = 14
        UltraGridColumn284.Header.VisiblePosition = 15
        UltraGridColumn285.Header.VisiblePosition = 16
        UltraGridColumn286.Header.VisiblePosition = 17
        UltraGridColumn287.Header.VisiblePosition = 18
        UltraGridColumn288.Header.VisiblePosition = 19
        UltraGridColumn289.Header.VisiblePosition = 20
        UltraGridColumn290.Header.VisiblePosition = 21
        UltraGridColumn291.Header.VisiblePosition = 22
        UltraGridColumn292.Header.VisiblePosition = 23
        UltraGridColumn293.Header.VisiblePosition = 24
        UltraGridColumn294.Header.VisiblePosition = 25
        UltraGridColumn295.Header.VisiblePosition = 26
        UltraGridColumn296.Header.VisiblePosition = 27
        UltraGridColumn297.Header.VisiblePosition = 28
        UltraGridColumn298.Header.VisiblePosition = 29
        UltraGridColumn299.Header.VisiblePosition = 30
        UltraGridColumn300.Header.VisiblePosition = 31
        UltraGridColumn301.Header.VisiblePosition = 32
        UltraGridColumn302.Header.VisiblePosition = 33
        UltraGridColumn303.Header.VisiblePosition = 34
        UltraGridColumn304.Header.VisiblePosition = 35
        UltraGridColumn305.Header.VisiblePosition = 36
        UltraGridColumn306.Header.VisiblePosition = 37
        UltraGridColumn307.Header.VisiblePosition = 38
        UltraGridColumn308.Header.VisiblePosition = 39
        UltraGridColumn309.Header.VisiblePosition = 40
        UltraGridColumn310.Header.VisiblePosition = 42
        UltraGridColumn311.Header.VisiblePosition = 43
        UltraGridColumn312.Header.VisiblePosition = 44
        UltraGridColumn313.Header.VisiblePosition = 45
        UltraGridColumn314.Header.VisiblePosition = 47
        UltraGridColumn315.Header.VisiblePosition = 48
        UltraGridColumn316.Header.VisiblePosition = 41
        UltraGridColumn317.Header.VisiblePosition = 46
        UltraGridColumn318.Header.VisiblePosition = 49
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn269, UltraGridColumn270, UltraGridColumn271, UltraGridColumn272, UltraGridColumn273, UltraGridColumn274, UltraGridColumn275, UltraGridColumn276, UltraGridColumn277, UltraGridColumn278, UltraGridColumn279, UltraGridColumn280, UltraGridColumn281, UltraGridColumn282, UltraGridColumn283, UltraGridColumn284, UltraGridColumn285, UltraGridColumn286, UltraGridColumn287, UltraGridColumn288, UltraGridColumn289, UltraGridColumn290, UltraGridColumn291, UltraGridColumn292, UltraGridColumn293, UltraGridColumn294, UltraGridColumn295, UltraGridColumn296, UltraGridColumn297, UltraGridColumn298, UltraGridColumn299, UltraGridColumn300, UltraGridColumn301, UltraGridColumn302, UltraGridColumn303, UltraGridColumn304, UltraGridColumn305, UltraGridColumn306, UltraGridColumn307, UltraGridColumn308, UltraGridColumn309, UltraGridColumn310, UltraGridColumn311, UltraGridColumn312, UltraGridColumn313, UltraGridColumn314, UltraGridColumn315, UltraGridColumn316, UltraGridColumn317, UltraGridColumn318})
        UltraGridColumn319.Header.VisiblePosition = 0
        UltraGridColumn320.Header.VisiblePosition = 1
        UltraGridColumn321.Header.VisiblePosition = 2
        UltraGridColumn322.Header.VisiblePosition = 3
        UltraGridColumn323.Header.VisiblePosition = 4
        UltraGridColumn324.Header.VisiblePosition = 5
        UltraGridColumn325.Header.VisiblePosition = 6
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn319, UltraGridColumn320, UltraGridColumn321, UltraGridColumn322, UltraGridColumn323, UltraGridColumn324, UltraGridColumn325})
        UltraGridColumn326.Header.VisiblePosition = 0
        UltraGridColumn327.Header.VisiblePosition = 1
        UltraGridColumn328.Header.VisiblePosition = 2
        UltraGridColumn329.Header.VisiblePosition = 3
        UltraGridColumn330.Header.VisiblePosition = 4
        UltraGridColumn331.Header.VisiblePosition = 5
        UltraGridColumn332.Header.VisiblePosition = 6
        UltraGridColumn333.Header.VisiblePosition = 7
        UltraGridColumn334.Header.VisiblePosition = 8
        UltraGridColumn335.Header.VisiblePosition = 9
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn326, UltraGridColumn327, UltraGridColumn328, UltraGridColumn329, UltraGridColumn330, UltraGridColumn331, UltraGridColumn332, UltraGridColumn333, UltraGridColumn334, UltraGridColumn335})
        UltraGridColumn336.Header.VisiblePosition = 0
        UltraGridColumn337.Header.VisiblePosition = 1
        UltraGridColumn338.Header.VisiblePosition = 2
        UltraGridColumn339.Header.VisiblePosition = 3
        UltraGridColumn340.Header.VisiblePosition = 4
        UltraGridColumn341.Header.VisiblePosition = 5
        UltraGridColumn342.Header.VisiblePosition = 6
        UltraGridColumn343.Header.VisiblePosition = 7
        UltraGridColumn344.Header.VisiblePosition = 8
        UltraGridColumn345.Header.VisiblePosition = 9
        UltraGridColumn346.Header.VisiblePosition = 10
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn336, UltraGridColumn337, UltraGridColumn338, UltraGridColumn339, UltraGridColumn340, UltraGridColumn341, UltraGridColumn342, UltraGridColumn343, UltraGridColumn344, UltraGridColumn345, UltraGridColumn346})
        Me.SourceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.SourceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.SourceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.SourceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.SourceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Appearance2.BackColor = System.Drawing.Color.Navy
        Appearance2.ForeColor = System.Drawing.Color.White
        Me.SourceGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance2
        Me.SourceGrid.Location = New System.Drawing.Point(25, 229)
        Me.SourceGrid.Name = "Grid1"
        Me.SourceGrid.Size = New System.Drawing.Size(453, 220)
        Me.SourceGrid.TabIndex = 489
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.Label7.Location = New System.Drawing.Point(535, 199)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(459, 27)
        Me.Label7.TabIndex = 488
        Me.Label7.Text = "ALBARANES DE VENTA A TRASPASAR"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.Label8.Location = New System.Drawing.Point(25, 199)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(453, 27)
        Me.Label8.TabIndex = 487
        Me.Label8.Text = "LISTA DE ALBARANES DE VENTA"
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
        Me.LoadButton.Text = ">>> CARGAR ALBARANES DE VENTA >>>"
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'SerieTextEditor2
        '
        Me.SerieTextEditor2.Location = New System.Drawing.Point(122, 45)
        Me.SerieTextEditor2.Name = "UMSerie2"
        Me.SerieTextEditor2.Size = New System.Drawing.Size(72, 22)
        Me.SerieTextEditor2.TabIndex = 481
        '
        'SerieTextEditor1
        '
        Me.SerieTextEditor1.Location = New System.Drawing.Point(122, 14)
        Me.SerieTextEditor1.Name = "UMSerie1"
        Me.SerieTextEditor1.Size = New System.Drawing.Size(72, 22)
        Me.SerieTextEditor1.TabIndex = 480
        '
        'DateEditor2
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.DateEditor2.Appearance = Appearance3
        Me.DateEditor2.DataFilter = ZFiltroGridFecha1
        Me.DateEditor2.Location = New System.Drawing.Point(122, 117)
        Me.DateEditor2.Name = "EFecha2"
        Me.DateEditor2.Size = New System.Drawing.Size(106, 22)
        Me.DateEditor2.TabIndex = 479
        '
        'DateEditor1
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.DateEditor1.Appearance = Appearance4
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
        'RoutePathLabel
        '
        Me.RoutePathLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RoutePathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoutePathLabel.Cfg01_ControlEnlace = Nothing
        Me.RoutePathLabel.cfg02_TablaLectura = Nothing
        Me.RoutePathLabel.cfg03_ColumnaLectura = Nothing
        Me.RoutePathLabel.cfg04_ColumnaMostrar = Nothing
        Me.RoutePathLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoutePathLabel.Location = New System.Drawing.Point(122, 153)
        Me.RoutePathLabel.Name = "lblRuta"
        Me.RoutePathLabel.Size = New System.Drawing.Size(516, 21)
        Me.RoutePathLabel.TabIndex = 475
        Me.RoutePathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RoutePathLabel.UseMnemonic = False
        '
        'RoutePathButton
        '
        Me.RoutePathButton.CausesValidation = False
        Me.RoutePathButton.Location = New System.Drawing.Point(642, 153)
        Me.RoutePathButton.Name = "btnRuta"
        Me.RoutePathButton.Size = New System.Drawing.Size(30, 23)
        Me.RoutePathButton.TabIndex = 474
        Me.RoutePathButton.TabStop = False
        Me.RoutePathButton.Text = "..."
        Me.RoutePathButton.UseVisualStyleBackColor = True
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
        'CustomerSearch2Button
        '
        Me.CustomerSearch2Button.CausesValidation = False
        Me.CustomerSearch2Button.Cfg01_ControlEnlace = Nothing
        Me.CustomerSearch2Button.Cfg02_TablaSQL = Nothing
        Me.CustomerSearch2Button.Cfg03_ColumnasSQL = "*"
        Me.CustomerSearch2Button.Cfg04_WhereSQL = ""
        Me.CustomerSearch2Button.Cfg05_OrderBySQL = ""
        Me.CustomerSearch2Button.Cfg06_Enlazado_A_Clave = False
        Me.CustomerSearch2Button.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerSearch2Button.Location = New System.Drawing.Point(644, 124)
        Me.CustomerSearch2Button.Name = "CliBuscar2"
        Me.CustomerSearch2Button.Size = New System.Drawing.Size(25, 22)
        Me.CustomerSearch2Button.TabIndex = 463
        Me.CustomerSearch2Button.TabStop = False
        Me.CustomerSearch2Button.Text = "..."
        Me.CustomerSearch2Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CustomerSearch2Button.UseVisualStyleBackColor = True
        '
        'CustomerName2Label
        '
        Me.CustomerName2Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerName2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerName2Label.Cfg01_ControlEnlace = Nothing
        Me.CustomerName2Label.cfg02_TablaLectura = Nothing
        Me.CustomerName2Label.cfg03_ColumnaLectura = Nothing
        Me.CustomerName2Label.cfg04_ColumnaMostrar = Nothing
        Me.CustomerName2Label.Location = New System.Drawing.Point(675, 124)
        Me.CustomerName2Label.Name = "CACli2"
        Me.CustomerName2Label.Size = New System.Drawing.Size(258, 21)
        Me.CustomerName2Label.TabIndex = 462
        Me.CustomerName2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CustomerName2Label.UseMnemonic = False
        '
        'CustomerUnit2Editor
        '
        Me.CustomerUnit2Editor.Location = New System.Drawing.Point(566, 124)
        Me.CustomerUnit2Editor.Name = "UMCli2"
        Me.CustomerUnit2Editor.Size = New System.Drawing.Size(72, 22)
        Me.CustomerUnit2Editor.TabIndex = 461
        Me.CustomerUnit2Editor.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(460, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 15)
        Me.Label5.TabIndex = 460
        Me.Label5.Text = "Al Cliente"
        '
        'CustomerSearch1Button
        '
        Me.CustomerSearch1Button.CausesValidation = False
        Me.CustomerSearch1Button.Cfg01_ControlEnlace = Nothing
        Me.CustomerSearch1Button.Cfg02_TablaSQL = Nothing
        Me.CustomerSearch1Button.Cfg03_ColumnasSQL = "*"
        Me.CustomerSearch1Button.Cfg04_WhereSQL = ""
        Me.CustomerSearch1Button.Cfg05_OrderBySQL = ""
        Me.CustomerSearch1Button.Cfg06_Enlazado_A_Clave = False
        Me.CustomerSearch1Button.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerSearch1Button.Location = New System.Drawing.Point(644, 94)
        Me.CustomerSearch1Button.Name = "CliBuscar1"
        Me.CustomerSearch1Button.Size = New System.Drawing.Size(25, 20)
        Me.CustomerSearch1Button.TabIndex = 459
        Me.CustomerSearch1Button.TabStop = False
        Me.CustomerSearch1Button.Text = "..."
        Me.CustomerSearch1Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CustomerSearch1Button.UseVisualStyleBackColor = True
        '
        'CustomerName1Label
        '
        Me.CustomerName1Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerName1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerName1Label.Cfg01_ControlEnlace = Nothing
        Me.CustomerName1Label.cfg02_TablaLectura = Nothing
        Me.CustomerName1Label.cfg03_ColumnaLectura = Nothing
        Me.CustomerName1Label.cfg04_ColumnaMostrar = Nothing
        Me.CustomerName1Label.Location = New System.Drawing.Point(675, 94)
        Me.CustomerName1Label.Name = "CACli1"
        Me.CustomerName1Label.Size = New System.Drawing.Size(258, 21)
        Me.CustomerName1Label.TabIndex = 458
        Me.CustomerName1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CustomerName1Label.UseMnemonic = False
        '
        'CustomerUnit1Editor
        '
        Me.CustomerUnit1Editor.Location = New System.Drawing.Point(566, 93)
        Me.CustomerUnit1Editor.Name = "UMCli1"
        Me.CustomerUnit1Editor.Size = New System.Drawing.Size(72, 22)
        Me.CustomerUnit1Editor.TabIndex = 457
        Me.CustomerUnit1Editor.Value = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(460, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 15)
        Me.Label6.TabIndex = 456
        Me.Label6.Text = "Del Cliente"
        '
        'SeriesName1Label
        '
        Me.SeriesName1Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesName1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesName1Label.Cfg01_ControlEnlace = Nothing
        Me.SeriesName1Label.cfg02_TablaLectura = Nothing
        Me.SeriesName1Label.cfg03_ColumnaLectura = Nothing
        Me.SeriesName1Label.cfg04_ColumnaMostrar = Nothing
        Me.SeriesName1Label.Location = New System.Drawing.Point(231, 14)
        Me.SeriesName1Label.Name = "CASerie1"
        Me.SeriesName1Label.Size = New System.Drawing.Size(210, 21)
        Me.SeriesName1Label.TabIndex = 442
        Me.SeriesName1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SeriesName1Label.UseMnemonic = False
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
        'SeriesSearch1Button
        '
        Me.SeriesSearch1Button.CausesValidation = False
        Me.SeriesSearch1Button.Cfg01_ControlEnlace = Nothing
        Me.SeriesSearch1Button.Cfg02_TablaSQL = Nothing
        Me.SeriesSearch1Button.Cfg03_ColumnasSQL = "*"
        Me.SeriesSearch1Button.Cfg04_WhereSQL = ""
        Me.SeriesSearch1Button.Cfg05_OrderBySQL = ""
        Me.SeriesSearch1Button.Cfg06_Enlazado_A_Clave = False
        Me.SeriesSearch1Button.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesSearch1Button.Location = New System.Drawing.Point(200, 14)
        Me.SeriesSearch1Button.Name = "SerieBuscar1"
        Me.SeriesSearch1Button.Size = New System.Drawing.Size(25, 22)
        Me.SeriesSearch1Button.TabIndex = 443
        Me.SeriesSearch1Button.TabStop = False
        Me.SeriesSearch1Button.Text = "..."
        Me.SeriesSearch1Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SeriesSearch1Button.UseVisualStyleBackColor = True
        '
        'CodeUnit2Editor
        '
        Me.CodeUnit2Editor.Location = New System.Drawing.Point(566, 45)
        Me.CodeUnit2Editor.Name = "UMCod2"
        Me.CodeUnit2Editor.Size = New System.Drawing.Size(72, 22)
        Me.CodeUnit2Editor.TabIndex = 437
        Me.CodeUnit2Editor.Value = Nothing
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
        'SeriesName2Label
        '
        Me.SeriesName2Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesName2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesName2Label.Cfg01_ControlEnlace = Nothing
        Me.SeriesName2Label.cfg02_TablaLectura = Nothing
        Me.SeriesName2Label.cfg03_ColumnaLectura = Nothing
        Me.SeriesName2Label.cfg04_ColumnaMostrar = Nothing
        Me.SeriesName2Label.Location = New System.Drawing.Point(231, 45)
        Me.SeriesName2Label.Name = "CASerie2"
        Me.SeriesName2Label.Size = New System.Drawing.Size(210, 21)
        Me.SeriesName2Label.TabIndex = 446
        Me.SeriesName2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SeriesName2Label.UseMnemonic = False
        '
        'CodeUnit1Editor
        '
        Me.CodeUnit1Editor.Location = New System.Drawing.Point(566, 14)
        Me.CodeUnit1Editor.Name = "UMCod1"
        Me.CodeUnit1Editor.Size = New System.Drawing.Size(72, 22)
        Me.CodeUnit1Editor.TabIndex = 432
        Me.CodeUnit1Editor.Value = Nothing
        '
        'SeriesSearch2Button
        '
        Me.SeriesSearch2Button.CausesValidation = False
        Me.SeriesSearch2Button.Cfg01_ControlEnlace = Nothing
        Me.SeriesSearch2Button.Cfg02_TablaSQL = Nothing
        Me.SeriesSearch2Button.Cfg03_ColumnasSQL = "*"
        Me.SeriesSearch2Button.Cfg04_WhereSQL = ""
        Me.SeriesSearch2Button.Cfg05_OrderBySQL = ""
        Me.SeriesSearch2Button.Cfg06_Enlazado_A_Clave = False
        Me.SeriesSearch2Button.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesSearch2Button.Location = New System.Drawing.Point(200, 45)
        Me.SeriesSearch2Button.Name = "SerieBuscar2"
        Me.SeriesSearch2Button.Size = New System.Drawing.Size(25, 22)
        Me.SeriesSearch2Button.TabIndex = 447
        Me.SeriesSearch2Button.TabStop = False
        Me.SeriesSearch2Button.Text = "..."
        Me.SeriesSearch2Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SeriesSearch2Button.UseVisualStyleBackColor = True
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
        'ShippingStatusLabel
        '
        Appearance5.BackColor = System.Drawing.Color.Black
        Appearance5.BackColor2 = System.Drawing.Color.Black
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.BorderColor = System.Drawing.Color.Transparent
        Appearance5.BorderColor3DBase = System.Drawing.Color.FromArgb(255, 130, 0)
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 12.0!
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance5.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ShippingStatusLabel.Appearance = Appearance5
        Me.ShippingStatusLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ShippingStatusLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ShippingStatusLabel.Location = New System.Drawing.Point(5, 480)
        Me.ShippingStatusLabel.Name = "lblEnvio"
        Me.ShippingStatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShippingStatusLabel.Size = New System.Drawing.Size(1016, 35)
        Me.ShippingStatusLabel.TabIndex = 467
        Me.ShippingStatusLabel.Text = "TRASPASANDO . . ."
        Me.ShippingStatusLabel.Visible = False
        '
        'TransferButton
        '
        Me.TransferButton.Appearance = Appearance6
        Me.TransferButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferButton.ConHover = True
        Me.TransferButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.TransferButton.Image = Nothing
        Me.TransferButton.Location = New System.Drawing.Point(784, 13)
        Me.TransferButton.Name = "btnTraspasar"
        Me.TransferButton.PressedAppearance = Appearance6
        Me.TransferButton.Size = New System.Drawing.Size(214, 41)
        Me.TransferButton.TabIndex = 70
        Me.TransferButton.Text = "TRASP. ALBARANES"
        Me.TransferButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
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
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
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
        'DeliveryNoteTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 588)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormPasarAlbaranesVentaACompra"
        Me.Text = "PASAR ALBARANES DE VENTA FICHERO PUENTE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TargetGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNotesData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerieTextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerieTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerUnit2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerUnit1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeUnit2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeUnit1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RoutePathLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RoutePathButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CustomerSearch2Button As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CustomerName2Label As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CustomerUnit2Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CustomerSearch1Button As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CustomerName1Label As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CustomerUnit1Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SeriesName1Label As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SeriesSearch1Button As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SeriesName2Label As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SeriesSearch2Button As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ShippingStatusLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TransferButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FolderDialog As FolderBrowserDialog
    Friend WithEvents DateEditor2 As CapaUtil.TellaNoEditorFecha
    Friend WithEvents DateEditor1 As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SerieTextEditor2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SerieTextEditor1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodeUnit2Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CodeUnit1Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents RemoveOneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RemoveAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectOneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SourceGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TargetGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DeliveryNotesData As CapaDatos_Gestion.DsAlbaranesGestion
    Friend WithEvents DeliveryNotesBindingSource As BindingSource
End Class
