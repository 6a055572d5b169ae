<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DeliveryNoteInvoicingForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha4 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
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
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_WebLink")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera", 0)
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Almacen")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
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
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Producto_Servicio")
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Iva")
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ExencionIVA")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RegimenIvaForzado")
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas")
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AlbaranesVenta_Cabecera", -1)
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva1")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva1")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec1")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base1")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva1")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec1")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva2")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva2")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec2")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base2")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva2")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec2")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva3")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva3")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec3")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base3")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva3")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec3")
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva4")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva4")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec4")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base4")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva4")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec4")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva5")
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva5")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec5")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base5")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva5")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec5")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Bases")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ivas")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Rec")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Albaran")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delegacion")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Agencia_Transporte")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran1")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran2")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran3")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran4")
        Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran5")
        Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Cliente")
        Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Cliente")
        Dim UltraGridColumn230 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn231 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn232 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Cliente")
        Dim UltraGridColumn233 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Delegacion")
        Dim UltraGridColumn234 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Delegacion")
        Dim UltraGridColumn235 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Delegacion")
        Dim UltraGridColumn236 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Delegacion")
        Dim UltraGridColumn237 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Delegacion")
        Dim UltraGridColumn238 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Delegacion")
        Dim UltraGridColumn239 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Delegacion")
        Dim UltraGridColumn240 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia")
        Dim UltraGridColumn241 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Envio")
        Dim UltraGridColumn242 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Bultos")
        Dim UltraGridColumn243 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Punto_Verde")
        Dim UltraGridColumn244 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Facturado")
        Dim UltraGridColumn245 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Factura")
        Dim UltraGridColumn246 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Factura")
        Dim UltraGridColumn247 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn248 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_NO_Valorado")
        Dim UltraGridColumn249 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_Comunicaciones")
        Dim UltraGridColumn250 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibido_Comunicaciones")
        Dim UltraGridColumn251 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_TPV")
        Dim UltraGridColumn252 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aceptar_Credito_Superado")
        Dim UltraGridColumn253 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_Tpv")
        Dim UltraGridColumn254 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_UPC")
        Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_PMC")
        Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tarifa_Venta")
        Dim UltraGridColumn257 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectidicada_Serie")
        Dim UltraGridColumn258 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_NumFactura")
        Dim UltraGridColumn259 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Fecha")
        Dim UltraGridColumn260 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Importe")
        Dim UltraGridColumn261 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto1")
        Dim UltraGridColumn262 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto2")
        Dim UltraGridColumn263 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto3")
        Dim UltraGridColumn264 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn265 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn266 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil")
        Dim UltraGridColumn267 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim UltraGridColumn268 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim UltraGridColumn269 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Delegacion")
        Dim UltraGridColumn270 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Delegacion")
        Dim UltraGridColumn271 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil_Delegacion")
        Dim UltraGridColumn272 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Delegacion")
        Dim UltraGridColumn273 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_WebLink")
        Dim UltraGridColumn274 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera", 0)
        Dim UltraGridColumn275 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn276 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn277 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn278 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn279 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Almacen")
        Dim UltraGridColumn280 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn281 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn282 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Lote")
        Dim UltraGridColumn283 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Lote")
        Dim UltraGridColumn284 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn285 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn286 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn287 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde")
        Dim UltraGridColumn288 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn289 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim UltraGridColumn290 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn291 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Representante")
        Dim UltraGridColumn292 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_PMC")
        Dim UltraGridColumn293 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn294 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Recargo")
        Dim UltraGridColumn295 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_UPC")
        Dim UltraGridColumn296 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Punto_Verde")
        Dim UltraGridColumn297 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Punto_Verde")
        Dim UltraGridColumn298 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde_IncluidoEnPrecio")
        Dim UltraGridColumn299 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_PMC")
        Dim UltraGridColumn300 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_UPC")
        Dim UltraGridColumn301 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_PMC_Unitario")
        Dim UltraGridColumn302 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_UPC_Unitario")
        Dim UltraGridColumn303 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Con_Trazabilidad")
        Dim UltraGridColumn304 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Pedido")
        Dim UltraGridColumn305 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
        Dim UltraGridColumn306 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Pedido")
        Dim UltraGridColumn307 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Traspasadas_Pedido")
        Dim UltraGridColumn308 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_TPV")
        Dim UltraGridColumn309 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_Tpv")
        Dim UltraGridColumn310 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn311 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn312 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim UltraGridColumn313 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
        Dim UltraGridColumn314 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn315 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada")
        Dim UltraGridColumn316 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Actual")
        Dim UltraGridColumn317 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desglosado")
        Dim UltraGridColumn318 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn319 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Sistema")
        Dim UltraGridColumn320 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Sistema")
        Dim UltraGridColumn321 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Producto_Servicio")
        Dim UltraGridColumn322 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn323 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Iva")
        Dim UltraGridColumn324 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ExencionIVA")
        Dim UltraGridColumn325 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RegimenIvaForzado")
        Dim UltraGridColumn326 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas")
        Dim UltraGridColumn327 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas")
        Dim UltraGridColumn328 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn329 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn330 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn331 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn332 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn333 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn334 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn335 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn336 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn337 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn338 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn339 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn340 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn341 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn342 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn343 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn344 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn345 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn346 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn347 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn348 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn349 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn350 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn351 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn352 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn353 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim UltraGridColumn354 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn355 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn356 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.OperationDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.OperationDateButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PendingPdfCheck = New System.Windows.Forms.CheckBox()
        Me.ButtonsPanel = New System.Windows.Forms.Panel()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InvoiceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ShipmentDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.FinalDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.InitialDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.RespectMinimumCheck = New System.Windows.Forms.CheckBox()
        Me.PendingLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalToInvoiceCaption = New System.Windows.Forms.Label()
        Me.PendingTotalCaption = New System.Windows.Forms.Label()
        Me.RightGridPanel = New System.Windows.Forms.Panel()
        Me.RightGrid = New CapaUtil.TellaNoGrid()
        Me.DeliveryNoteSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAlbaranesGestion = New CapaDatos_Gestion.DsAlbaranesGestion()
        Me.LeftGridPanel = New System.Windows.Forms.Panel()
        Me.LeftGrid = New CapaUtil.TellaNoGrid()
        Me.SearchDeliveryNotesButton = New CapaUtil.TellaNoBotonClick()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RemoveOneButton = New CapaUtil.TellaNoBotonClick()
        Me.RemoveAllButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectAllButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectOneButton = New CapaUtil.TellaNoBotonClick()
        Me.DestinationSeriesEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FinalSeriesEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InitialSeriesEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InitialCustomerEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ThirdDateButton = New CapaUtil.TellaNoBotonClick()
        Me.InvoiceDateCaption = New System.Windows.Forms.Label()
        Me.ThirdSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.ThirdSeriesLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CustomerSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.CustomerNameLabel = New CapaUtil.TellaNoLabelFormat()
        Me.CustomerCodeCaption = New System.Windows.Forms.Label()
        Me.PrintInvoicesCheck = New System.Windows.Forms.CheckBox()
        Me.FinalDateButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InitialDateButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FinalSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalSeriesLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.InitialSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialSeriesLabel = New CapaUtil.TellaNoLabelFormat()
        Me.InitialSeriesCaption = New System.Windows.Forms.Label()
        Me.ErrorsPanel = New System.Windows.Forms.Panel()
        Me.ErrorsButtonPanel = New System.Windows.Forms.Panel()
        Me.EscapeExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintWindowTextBox = New System.Windows.Forms.TextBox()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ErrorsTitleLabel = New System.Windows.Forms.Label()
        Me.ErrorsTextBox = New System.Windows.Forms.TextBox()
        Me.PrintDialogBox = New System.Windows.Forms.PrintDialog()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.OperationDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonsPanel.SuspendLayout()
        CType(Me.ShipmentDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RightGridPanel.SuspendLayout()
        CType(Me.RightGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNoteSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAlbaranesGestion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LeftGridPanel.SuspendLayout()
        CType(Me.LeftGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinationSeriesEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalSeriesEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialSeriesEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialCustomerEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ErrorsPanel.SuspendLayout()
        Me.ErrorsButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        Me.PanelPpal.Controls.Add(Me.ErrorsPanel)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(1012, 622)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.OperationDateEditor)
        Me.Panel1.Controls.Add(Me.OperationDateButton)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PendingPdfCheck)
        Me.Panel1.Controls.Add(Me.ButtonsPanel)
        Me.Panel1.Controls.Add(Me.ShipmentDateEditor)
        Me.Panel1.Controls.Add(Me.FinalDateEditor)
        Me.Panel1.Controls.Add(Me.InitialDateEditor)
        Me.Panel1.Controls.Add(Me.RespectMinimumCheck)
        Me.Panel1.Controls.Add(Me.PendingLabel)
        Me.Panel1.Controls.Add(Me.TotalLabel)
        Me.Panel1.Controls.Add(Me.TotalToInvoiceCaption)
        Me.Panel1.Controls.Add(Me.PendingTotalCaption)
        Me.Panel1.Controls.Add(Me.RightGridPanel)
        Me.Panel1.Controls.Add(Me.LeftGridPanel)
        Me.Panel1.Controls.Add(Me.SearchDeliveryNotesButton)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.RemoveOneButton)
        Me.Panel1.Controls.Add(Me.RemoveAllButton)
        Me.Panel1.Controls.Add(Me.SelectAllButton)
        Me.Panel1.Controls.Add(Me.SelectOneButton)
        Me.Panel1.Controls.Add(Me.DestinationSeriesEditor)
        Me.Panel1.Controls.Add(Me.FinalSeriesEditor)
        Me.Panel1.Controls.Add(Me.InitialSeriesEditor)
        Me.Panel1.Controls.Add(Me.InitialCustomerEditor)
        Me.Panel1.Controls.Add(Me.ThirdDateButton)
        Me.Panel1.Controls.Add(Me.InvoiceDateCaption)
        Me.Panel1.Controls.Add(Me.ThirdSeriesButton)
        Me.Panel1.Controls.Add(Me.ThirdSeriesLabel)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.CustomerSearchButton)
        Me.Panel1.Controls.Add(Me.CustomerNameLabel)
        Me.Panel1.Controls.Add(Me.CustomerCodeCaption)
        Me.Panel1.Controls.Add(Me.PrintInvoicesCheck)
        Me.Panel1.Controls.Add(Me.FinalDateButton)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.InitialDateButton)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.FinalSeriesButton)
        Me.Panel1.Controls.Add(Me.FinalSeriesLabel)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.InitialSeriesButton)
        Me.Panel1.Controls.Add(Me.InitialSeriesLabel)
        Me.Panel1.Controls.Add(Me.InitialSeriesCaption)
        Me.Panel1.Location = New System.Drawing.Point(8, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 609)
        Me.Panel1.TabIndex = 22
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.OperationDateEditor.Appearance = Appearance1
        Me.OperationDateEditor.DataFilter = ZFiltroGridFecha1
        Me.OperationDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OperationDateEditor.Location = New System.Drawing.Point(615, 485)
        Me.OperationDateEditor.Name = "FechaOperacion"
        Me.OperationDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.OperationDateEditor.TabIndex = 134
        Me.OperationDateButton.BackColor = System.Drawing.Color.Transparent
        Me.OperationDateButton.CausesValidation = False
        Me.OperationDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperationDateButton.Location = New System.Drawing.Point(723, 485)
        Me.OperationDateButton.Name = "BuscarFecha4"
        Me.OperationDateButton.Size = New System.Drawing.Size(45, 23)
        Me.OperationDateButton.TabIndex = 133
        Me.OperationDateButton.TabStop = False
        Me.OperationDateButton.Text = ". . ."
        Me.OperationDateButton.UseVisualStyleBackColor = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(508, 485)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 23)
        Me.Label1.TabIndex = 132
        Me.Label1.Text = "Fecha Operación"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PendingPdfCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingPdfCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingPdfCheck.Location = New System.Drawing.Point(781, 463)
        Me.PendingPdfCheck.Name = "OpcionEnvioPendiente"
        Me.PendingPdfCheck.Size = New System.Drawing.Size(196, 19)
        Me.PendingPdfCheck.TabIndex = 131
        Me.PendingPdfCheck.Text = "Generar Envío Pdf Pendiente"
        Me.PendingPdfCheck.UseVisualStyleBackColor = True
        Me.ButtonsPanel.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.ButtonsPanel.Controls.Add(Me.HelpButton)
        Me.ButtonsPanel.Controls.Add(Me.ExitButton)
        Me.ButtonsPanel.Controls.Add(Me.InvoiceButton)
        Me.ButtonsPanel.Location = New System.Drawing.Point(0, 526)
        Me.ButtonsPanel.Name = "Panel6"
        Me.ButtonsPanel.Size = New System.Drawing.Size(999, 81)
        Me.ButtonsPanel.TabIndex = 130
        Me.HelpButton.Appearance = Appearance2
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(422, 24)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance2
        Me.HelpButton.Size = New System.Drawing.Size(154, 33)
        Me.HelpButton.TabIndex = 97
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(47, 24)
        Me.ExitButton.Name = "Funcion2"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(154, 33)
        Me.ExitButton.TabIndex = 95
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        Me.InvoiceButton.Appearance = Appearance4
        Me.InvoiceButton.BackColor = System.Drawing.Color.Transparent
        Me.InvoiceButton.ConHover = True
        Me.InvoiceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InvoiceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.InvoiceButton.Image = Nothing
        Me.InvoiceButton.Location = New System.Drawing.Point(797, 24)
        Me.InvoiceButton.Name = "Funcion1"
        Me.InvoiceButton.PressedAppearance = Appearance4
        Me.InvoiceButton.Size = New System.Drawing.Size(154, 33)
        Me.InvoiceButton.TabIndex = 96
        Me.InvoiceButton.Text = "Facturar"
        Me.InvoiceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InvoiceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.ShipmentDateEditor.Appearance = Appearance5
        Me.ShipmentDateEditor.DataFilter = ZFiltroGridFecha2
        Me.ShipmentDateEditor.Enabled = False
        Me.ShipmentDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ShipmentDateEditor.Location = New System.Drawing.Point(615, 440)
        Me.ShipmentDateEditor.Name = "FechaExpedicion"
        Me.ShipmentDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.ShipmentDateEditor.TabIndex = 129
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Me.FinalDateEditor.Appearance = Appearance6
        Me.FinalDateEditor.DataFilter = ZFiltroGridFecha3
        Me.FinalDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FinalDateEditor.Location = New System.Drawing.Point(830, 59)
        Me.FinalDateEditor.Name = "FechaFinal"
        Me.FinalDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.FinalDateEditor.TabIndex = 128
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDateEditor.Appearance = Appearance7
        Me.InitialDateEditor.DataFilter = ZFiltroGridFecha4
        Me.InitialDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InitialDateEditor.Location = New System.Drawing.Point(830, 22)
        Me.InitialDateEditor.Name = "FechaInicial"
        Me.InitialDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.InitialDateEditor.TabIndex = 127
        Me.RespectMinimumCheck.AutoSize = True
        Me.RespectMinimumCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RespectMinimumCheck.Checked = True
        Me.RespectMinimumCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RespectMinimumCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RespectMinimumCheck.Location = New System.Drawing.Point(781, 488)
        Me.RespectMinimumCheck.Name = "RespetarMinimo"
        Me.RespectMinimumCheck.Size = New System.Drawing.Size(196, 19)
        Me.RespectMinimumCheck.TabIndex = 126
        Me.RespectMinimumCheck.Text = "Respetar el Mínimo a Facturar"
        Me.RespectMinimumCheck.UseVisualStyleBackColor = True
        Me.PendingLabel.BackColor = System.Drawing.Color.White
        Me.PendingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PendingLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingLabel.ForeColor = System.Drawing.Color.Black
        Me.PendingLabel.Location = New System.Drawing.Point(122, 397)
        Me.PendingLabel.Name = "Pendiente"
        Me.PendingLabel.Size = New System.Drawing.Size(117, 23)
        Me.PendingLabel.TabIndex = 120
        Me.PendingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingLabel.Value = Nothing
        Me.PendingLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PendingLabel.VerFechaLimite = New Date(0L)
        Me.TotalLabel.BackColor = System.Drawing.Color.White
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.ForeColor = System.Drawing.Color.Black
        Me.TotalLabel.Location = New System.Drawing.Point(638, 397)
        Me.TotalLabel.Name = "Total"
        Me.TotalLabel.Size = New System.Drawing.Size(117, 23)
        Me.TotalLabel.TabIndex = 116
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalLabel.Value = Nothing
        Me.TotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalLabel.VerFechaLimite = New Date(0L)
        Me.TotalToInvoiceCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalToInvoiceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalToInvoiceCaption.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.TotalToInvoiceCaption.Location = New System.Drawing.Point(525, 397)
        Me.TotalToInvoiceCaption.Name = "LbtTotal"
        Me.TotalToInvoiceCaption.Size = New System.Drawing.Size(107, 23)
        Me.TotalToInvoiceCaption.TabIndex = 114
        Me.TotalToInvoiceCaption.Text = "Total a Facturar"
        Me.TotalToInvoiceCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PendingTotalCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PendingTotalCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingTotalCaption.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.PendingTotalCaption.Location = New System.Drawing.Point(9, 397)
        Me.PendingTotalCaption.Name = "SubEmpleado"
        Me.PendingTotalCaption.Size = New System.Drawing.Size(107, 23)
        Me.PendingTotalCaption.TabIndex = 113
        Me.PendingTotalCaption.Text = "Total Pendiente"
        Me.PendingTotalCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RightGridPanel.BackColor = System.Drawing.Color.Black
        Me.RightGridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RightGridPanel.Controls.Add(Me.RightGrid)
        Me.RightGridPanel.Location = New System.Drawing.Point(525, 167)
        Me.RightGridPanel.Name = "Panel4"
        Me.RightGridPanel.Size = New System.Drawing.Size(459, 227)
        Me.RightGridPanel.TabIndex = 112
        Me.RightGrid.ArribaAbajo = False
        Me.RightGrid.AsignarLayoutEdicion = False
        Me.RightGrid.AsignarLayoutLectura = False
        Me.RightGrid.BloquearEdicion = False
        Me.RightGrid.DataSource = Me.DeliveryNoteSource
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
        UltraGridColumn95.Header.VisiblePosition = 95
        UltraGridColumn96.Header.VisiblePosition = 72
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10,
            UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20,
            UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30,
            UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40,
            UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50,
            UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60,
            UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70,
            UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80,
            UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90,
            UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96})
        UltraGridColumn97.Header.VisiblePosition = 0
        UltraGridColumn98.Header.VisiblePosition = 1
        UltraGridColumn99.Header.VisiblePosition = 2
        UltraGridColumn100.Header.VisiblePosition = 3
        UltraGridColumn101.Header.VisiblePosition = 4
        UltraGridColumn102.Header.VisiblePosition = 5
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
        UltraGridColumn142.Header.VisiblePosition = 50
        UltraGridColumn143.Header.VisiblePosition = 48
        UltraGridColumn144.Header.VisiblePosition = 6
        UltraGridColumn145.Header.VisiblePosition = 49
        UltraGridColumn146.Header.VisiblePosition = 51
        UltraGridColumn147.Header.VisiblePosition = 52
        UltraGridColumn148.Header.VisiblePosition = 41
        UltraGridColumn149.Header.VisiblePosition = 46
        UltraGridColumn150.Header.VisiblePosition = 53
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106,
            UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116,
            UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126,
            UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136,
            UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146,
            UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150})
        UltraGridColumn151.Header.VisiblePosition = 0
        UltraGridColumn152.Header.VisiblePosition = 1
        UltraGridColumn153.Header.VisiblePosition = 2
        UltraGridColumn154.Header.VisiblePosition = 3
        UltraGridColumn155.Header.VisiblePosition = 4
        UltraGridColumn156.Header.VisiblePosition = 5
        UltraGridColumn157.Header.VisiblePosition = 6
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157})
        UltraGridColumn158.Header.VisiblePosition = 0
        UltraGridColumn159.Header.VisiblePosition = 1
        UltraGridColumn160.Header.VisiblePosition = 2
        UltraGridColumn161.Header.VisiblePosition = 3
        UltraGridColumn162.Header.VisiblePosition = 4
        UltraGridColumn163.Header.VisiblePosition = 5
        UltraGridColumn164.Header.VisiblePosition = 6
        UltraGridColumn165.Header.VisiblePosition = 7
        UltraGridColumn166.Header.VisiblePosition = 8
        UltraGridColumn167.Header.VisiblePosition = 9
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166, UltraGridColumn167})
        UltraGridColumn168.Header.VisiblePosition = 0
        UltraGridColumn169.Header.VisiblePosition = 1
        UltraGridColumn170.Header.VisiblePosition = 2
        UltraGridColumn171.Header.VisiblePosition = 3
        UltraGridColumn172.Header.VisiblePosition = 4
        UltraGridColumn173.Header.VisiblePosition = 5
        UltraGridColumn174.Header.VisiblePosition = 6
        UltraGridColumn175.Header.VisiblePosition = 7
        UltraGridColumn176.Header.VisiblePosition = 8
        UltraGridColumn177.Header.VisiblePosition = 9
        UltraGridColumn178.Header.VisiblePosition = 10
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177,
            UltraGridColumn178})
        Me.RightGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.RightGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.RightGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.RightGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.RightGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Appearance8.BackColor = System.Drawing.Color.Navy
        Appearance8.ForeColor = System.Drawing.Color.White
        Me.RightGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance8
        Me.RightGrid.Location = New System.Drawing.Point(2, 3)
        Me.RightGrid.Name = "Grid2"
        Me.RightGrid.Size = New System.Drawing.Size(453, 220)
        Me.RightGrid.TabIndex = 0
        Me.DeliveryNoteSource.DataMember = "AlbaranesVenta_Cabecera"
        Me.DeliveryNoteSource.DataSource = Me.DsAlbaranesGestion
        Me.DsAlbaranesGestion.DataSetName = "DsAlbaranesGestion"
        Me.DsAlbaranesGestion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.LeftGridPanel.BackColor = System.Drawing.Color.Black
        Me.LeftGridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftGridPanel.Controls.Add(Me.LeftGrid)
        Me.LeftGridPanel.Location = New System.Drawing.Point(9, 167)
        Me.LeftGridPanel.Name = "Panel3"
        Me.LeftGridPanel.Size = New System.Drawing.Size(459, 227)
        Me.LeftGridPanel.TabIndex = 111
        Me.LeftGrid.ArribaAbajo = False
        Me.LeftGrid.AsignarLayoutEdicion = False
        Me.LeftGrid.AsignarLayoutLectura = False
        Me.LeftGrid.BloquearEdicion = False
        Me.LeftGrid.DataSource = Me.DeliveryNoteSource
        UltraGridColumn179.Header.VisiblePosition = 0
        UltraGridColumn180.Header.VisiblePosition = 1
        UltraGridColumn181.Header.VisiblePosition = 2
        UltraGridColumn182.Header.VisiblePosition = 3
        UltraGridColumn183.Header.VisiblePosition = 4
        UltraGridColumn184.Header.VisiblePosition = 5
        UltraGridColumn185.Header.VisiblePosition = 6
        UltraGridColumn186.Header.VisiblePosition = 7
        UltraGridColumn187.Header.VisiblePosition = 8
        UltraGridColumn188.Header.VisiblePosition = 9
        UltraGridColumn189.Header.VisiblePosition = 10
        UltraGridColumn190.Header.VisiblePosition = 11
        UltraGridColumn191.Header.VisiblePosition = 12
        UltraGridColumn192.Header.VisiblePosition = 13
        UltraGridColumn193.Header.VisiblePosition = 14
        UltraGridColumn194.Header.VisiblePosition = 15
        UltraGridColumn195.Header.VisiblePosition = 16
        UltraGridColumn196.Header.VisiblePosition = 17
        UltraGridColumn197.Header.VisiblePosition = 18
        UltraGridColumn198.Header.VisiblePosition = 19
        UltraGridColumn199.Header.VisiblePosition = 20
        UltraGridColumn200.Header.VisiblePosition = 21
        UltraGridColumn201.Header.VisiblePosition = 22
        UltraGridColumn202.Header.VisiblePosition = 23
        UltraGridColumn203.Header.VisiblePosition = 24
        UltraGridColumn204.Header.VisiblePosition = 25
        UltraGridColumn205.Header.VisiblePosition = 26
        UltraGridColumn206.Header.VisiblePosition = 27
        UltraGridColumn207.Header.VisiblePosition = 28
        UltraGridColumn208.Header.VisiblePosition = 29
        UltraGridColumn209.Header.VisiblePosition = 30
        UltraGridColumn210.Header.VisiblePosition = 31
        UltraGridColumn211.Header.VisiblePosition = 32
        UltraGridColumn212.Header.VisiblePosition = 33
        UltraGridColumn213.Header.VisiblePosition = 34
        UltraGridColumn214.Header.VisiblePosition = 35
        UltraGridColumn215.Header.VisiblePosition = 36
        UltraGridColumn216.Header.VisiblePosition = 37
        UltraGridColumn217.Header.VisiblePosition = 38
        UltraGridColumn218.Header.VisiblePosition = 39
        UltraGridColumn219.Header.VisiblePosition = 40
        UltraGridColumn220.Header.VisiblePosition = 41
        UltraGridColumn221.Header.VisiblePosition = 42
        UltraGridColumn222.Header.VisiblePosition = 43
        UltraGridColumn223.Header.VisiblePosition = 44
        UltraGridColumn224.Header.VisiblePosition = 45
        UltraGridColumn225.Header.VisiblePosition = 46
        UltraGridColumn226.Header.VisiblePosition = 47
        UltraGridColumn227.Header.VisiblePosition = 48
        UltraGridColumn228.Header.VisiblePosition = 49
        UltraGridColumn229.Header.VisiblePosition = 50
        UltraGridColumn230.Header.VisiblePosition = 51
        UltraGridColumn231.Header.VisiblePosition = 52
        UltraGridColumn232.Header.VisiblePosition = 53
        UltraGridColumn233.Header.VisiblePosition = 54
        UltraGridColumn234.Header.VisiblePosition = 55
        UltraGridColumn235.Header.VisiblePosition = 56
        UltraGridColumn236.Header.VisiblePosition = 57
        UltraGridColumn237.Header.VisiblePosition = 58
        UltraGridColumn238.Header.VisiblePosition = 59
        UltraGridColumn239.Header.VisiblePosition = 60
        UltraGridColumn240.Header.VisiblePosition = 61
        UltraGridColumn241.Header.VisiblePosition = 62
        UltraGridColumn242.Header.VisiblePosition = 63
        UltraGridColumn243.Header.VisiblePosition = 64
        UltraGridColumn244.Header.VisiblePosition = 65
        UltraGridColumn245.Header.VisiblePosition = 66
        UltraGridColumn246.Header.VisiblePosition = 67
        UltraGridColumn247.Header.VisiblePosition = 68
        UltraGridColumn248.Header.VisiblePosition = 69
        UltraGridColumn249.Header.VisiblePosition = 70
        UltraGridColumn250.Header.VisiblePosition = 71
        UltraGridColumn251.Header.VisiblePosition = 73
        UltraGridColumn252.Header.VisiblePosition = 74
        UltraGridColumn253.Header.VisiblePosition = 75
        UltraGridColumn254.Header.VisiblePosition = 76
        UltraGridColumn255.Header.VisiblePosition = 77
        UltraGridColumn256.Header.VisiblePosition = 78
        UltraGridColumn257.Header.VisiblePosition = 79
        UltraGridColumn258.Header.VisiblePosition = 80
        UltraGridColumn259.Header.VisiblePosition = 81
        UltraGridColumn260.Header.VisiblePosition = 82
        UltraGridColumn261.Header.VisiblePosition = 83
        UltraGridColumn262.Header.VisiblePosition = 84
        UltraGridColumn263.Header.VisiblePosition = 85
        UltraGridColumn264.Header.VisiblePosition = 86
        UltraGridColumn265.Header.VisiblePosition = 87
        UltraGridColumn266.Header.VisiblePosition = 88
        UltraGridColumn267.Header.VisiblePosition = 89
        UltraGridColumn268.Header.VisiblePosition = 90
        UltraGridColumn269.Header.VisiblePosition = 91
        UltraGridColumn270.Header.VisiblePosition = 92
        UltraGridColumn271.Header.VisiblePosition = 93
        UltraGridColumn272.Header.VisiblePosition = 94
        UltraGridColumn273.Header.VisiblePosition = 95
        UltraGridColumn274.Header.VisiblePosition = 72
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188,
            UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198,
            UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203, UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208,
            UltraGridColumn209, UltraGridColumn210, UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218,
            UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225, UltraGridColumn226, UltraGridColumn227, UltraGridColumn228,
            UltraGridColumn229, UltraGridColumn230, UltraGridColumn231, UltraGridColumn232, UltraGridColumn233, UltraGridColumn234, UltraGridColumn235, UltraGridColumn236, UltraGridColumn237, UltraGridColumn238,
            UltraGridColumn239, UltraGridColumn240, UltraGridColumn241, UltraGridColumn242, UltraGridColumn243, UltraGridColumn244, UltraGridColumn245, UltraGridColumn246, UltraGridColumn247, UltraGridColumn248,
            UltraGridColumn249, UltraGridColumn250, UltraGridColumn251, UltraGridColumn252, UltraGridColumn253, UltraGridColumn254, UltraGridColumn255, UltraGridColumn256, UltraGridColumn257, UltraGridColumn258,
            UltraGridColumn259, UltraGridColumn260, UltraGridColumn261, UltraGridColumn262, UltraGridColumn263, UltraGridColumn264, UltraGridColumn265, UltraGridColumn266, UltraGridColumn267, UltraGridColumn268,
            UltraGridColumn269, UltraGridColumn270, UltraGridColumn271, UltraGridColumn272, UltraGridColumn273, UltraGridColumn274})
        UltraGridColumn275.Header.VisiblePosition = 0
        UltraGridColumn276.Header.VisiblePosition = 1
        UltraGridColumn277.Header.VisiblePosition = 2
        UltraGridColumn278.Header.VisiblePosition = 3
        UltraGridColumn279.Header.VisiblePosition = 4
        UltraGridColumn280.Header.VisiblePosition = 5
        UltraGridColumn281.Header.VisiblePosition = 7
        UltraGridColumn282.Header.VisiblePosition = 8
        UltraGridColumn283.Header.VisiblePosition = 9
        UltraGridColumn284.Header.VisiblePosition = 10
        UltraGridColumn285.Header.VisiblePosition = 11
        UltraGridColumn286.Header.VisiblePosition = 12
        UltraGridColumn287.Header.VisiblePosition = 13
        UltraGridColumn288.Header.VisiblePosition = 14
        UltraGridColumn289.Header.VisiblePosition = 15
        UltraGridColumn290.Header.VisiblePosition = 16
        UltraGridColumn291.Header.VisiblePosition = 17
        UltraGridColumn292.Header.VisiblePosition = 18
        UltraGridColumn293.Header.VisiblePosition = 19
        UltraGridColumn294.Header.VisiblePosition = 20
        UltraGridColumn295.Header.VisiblePosition = 21
        UltraGridColumn296.Header.VisiblePosition = 22
        UltraGridColumn297.Header.VisiblePosition = 23
        UltraGridColumn298.Header.VisiblePosition = 24
        UltraGridColumn299.Header.VisiblePosition = 25
        UltraGridColumn300.Header.VisiblePosition = 26
        UltraGridColumn301.Header.VisiblePosition = 27
        UltraGridColumn302.Header.VisiblePosition = 28
        UltraGridColumn303.Header.VisiblePosition = 29
        UltraGridColumn304.Header.VisiblePosition = 30
        UltraGridColumn305.Header.VisiblePosition = 31
        UltraGridColumn306.Header.VisiblePosition = 32
        UltraGridColumn307.Header.VisiblePosition = 33
        UltraGridColumn308.Header.VisiblePosition = 34
        UltraGridColumn309.Header.VisiblePosition = 35
        UltraGridColumn310.Header.VisiblePosition = 36
        UltraGridColumn311.Header.VisiblePosition = 37
        UltraGridColumn312.Header.VisiblePosition = 38
        UltraGridColumn313.Header.VisiblePosition = 39
        UltraGridColumn314.Header.VisiblePosition = 40
        UltraGridColumn315.Header.VisiblePosition = 42
        UltraGridColumn316.Header.VisiblePosition = 43
        UltraGridColumn317.Header.VisiblePosition = 44
        UltraGridColumn318.Header.VisiblePosition = 45
        UltraGridColumn319.Header.VisiblePosition = 47
        UltraGridColumn320.Header.VisiblePosition = 50
        UltraGridColumn321.Header.VisiblePosition = 48
        UltraGridColumn322.Header.VisiblePosition = 6
        UltraGridColumn323.Header.VisiblePosition = 49
        UltraGridColumn324.Header.VisiblePosition = 51
        UltraGridColumn325.Header.VisiblePosition = 52
        UltraGridColumn326.Header.VisiblePosition = 41
        UltraGridColumn327.Header.VisiblePosition = 46
        UltraGridColumn328.Header.VisiblePosition = 53
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn275, UltraGridColumn276, UltraGridColumn277, UltraGridColumn278, UltraGridColumn279, UltraGridColumn280, UltraGridColumn281, UltraGridColumn282, UltraGridColumn283, UltraGridColumn284,
            UltraGridColumn285, UltraGridColumn286, UltraGridColumn287, UltraGridColumn288, UltraGridColumn289, UltraGridColumn290, UltraGridColumn291, UltraGridColumn292, UltraGridColumn293, UltraGridColumn294,
            UltraGridColumn295, UltraGridColumn296, UltraGridColumn297, UltraGridColumn298, UltraGridColumn299, UltraGridColumn300, UltraGridColumn301, UltraGridColumn302, UltraGridColumn303, UltraGridColumn304,
            UltraGridColumn305, UltraGridColumn306, UltraGridColumn307, UltraGridColumn308, UltraGridColumn309, UltraGridColumn310, UltraGridColumn311, UltraGridColumn312, UltraGridColumn313, UltraGridColumn314,
            UltraGridColumn315, UltraGridColumn316, UltraGridColumn317, UltraGridColumn318, UltraGridColumn319, UltraGridColumn320, UltraGridColumn321, UltraGridColumn322, UltraGridColumn323, UltraGridColumn324,
            UltraGridColumn325, UltraGridColumn326, UltraGridColumn327, UltraGridColumn328})
        UltraGridColumn329.Header.VisiblePosition = 0
        UltraGridColumn330.Header.VisiblePosition = 1
        UltraGridColumn331.Header.VisiblePosition = 2
        UltraGridColumn332.Header.VisiblePosition = 3
        UltraGridColumn333.Header.VisiblePosition = 4
        UltraGridColumn334.Header.VisiblePosition = 5
        UltraGridColumn335.Header.VisiblePosition = 6
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn329, UltraGridColumn330, UltraGridColumn331, UltraGridColumn332, UltraGridColumn333, UltraGridColumn334, UltraGridColumn335})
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
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn336, UltraGridColumn337, UltraGridColumn338, UltraGridColumn339, UltraGridColumn340, UltraGridColumn341, UltraGridColumn342, UltraGridColumn343, UltraGridColumn344, UltraGridColumn345})
        UltraGridColumn346.Header.VisiblePosition = 0
        UltraGridColumn347.Header.VisiblePosition = 1
        UltraGridColumn348.Header.VisiblePosition = 2
        UltraGridColumn349.Header.VisiblePosition = 3
        UltraGridColumn350.Header.VisiblePosition = 4
        UltraGridColumn351.Header.VisiblePosition = 5
        UltraGridColumn352.Header.VisiblePosition = 6
        UltraGridColumn353.Header.VisiblePosition = 7
        UltraGridColumn354.Header.VisiblePosition = 8
        UltraGridColumn355.Header.VisiblePosition = 9
        UltraGridColumn356.Header.VisiblePosition = 10
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn346, UltraGridColumn347, UltraGridColumn348, UltraGridColumn349, UltraGridColumn350, UltraGridColumn351, UltraGridColumn352, UltraGridColumn353, UltraGridColumn354, UltraGridColumn355,
            UltraGridColumn356})
        Me.LeftGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.LeftGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.LeftGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.LeftGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.LeftGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Appearance9.BackColor = System.Drawing.Color.Navy
        Appearance9.ForeColor = System.Drawing.Color.White
        Me.LeftGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance9
        Me.LeftGrid.Location = New System.Drawing.Point(2, 3)
        Me.LeftGrid.Name = "Grid1"
        Me.LeftGrid.Size = New System.Drawing.Size(453, 220)
        Me.LeftGrid.TabIndex = 0
        Me.SearchDeliveryNotesButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchDeliveryNotesButton.CausesValidation = False
        Me.SearchDeliveryNotesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDeliveryNotesButton.Location = New System.Drawing.Point(722, 93)
        Me.SearchDeliveryNotesButton.Name = "BuscarAlbaranes"
        Me.SearchDeliveryNotesButton.Size = New System.Drawing.Size(261, 27)
        Me.SearchDeliveryNotesButton.TabIndex = 109
        Me.SearchDeliveryNotesButton.TabStop = False
        Me.SearchDeliveryNotesButton.Text = "Buscar Albaranes"
        Me.SearchDeliveryNotesButton.UseVisualStyleBackColor = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.Label11.Location = New System.Drawing.Point(525, 141)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(459, 27)
        Me.Label11.TabIndex = 108
        Me.Label11.Text = "ALBARANES A FACTURAR"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.Label5.Location = New System.Drawing.Point(9, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(459, 27)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "LISTA DE ALBARANES"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RemoveOneButton.BackColor = System.Drawing.Color.Transparent
        Me.RemoveOneButton.CausesValidation = False
        Me.RemoveOneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveOneButton.Location = New System.Drawing.Point(474, 279)
        Me.RemoveOneButton.Name = "QitarUno"
        Me.RemoveOneButton.Size = New System.Drawing.Size(45, 32)
        Me.RemoveOneButton.TabIndex = 105
        Me.RemoveOneButton.TabStop = False
        Me.RemoveOneButton.Text = "<"
        Me.RemoveOneButton.UseVisualStyleBackColor = True
        Me.RemoveAllButton.BackColor = System.Drawing.Color.Transparent
        Me.RemoveAllButton.CausesValidation = False
        Me.RemoveAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveAllButton.Location = New System.Drawing.Point(474, 317)
        Me.RemoveAllButton.Name = "QuitarTodos"
        Me.RemoveAllButton.Size = New System.Drawing.Size(45, 32)
        Me.RemoveAllButton.TabIndex = 104
        Me.RemoveAllButton.TabStop = False
        Me.RemoveAllButton.Text = "<<<"
        Me.RemoveAllButton.UseVisualStyleBackColor = True
        Me.SelectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllButton.CausesValidation = False
        Me.SelectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllButton.Location = New System.Drawing.Point(474, 231)
        Me.SelectAllButton.Name = "SelecTodos"
        Me.SelectAllButton.Size = New System.Drawing.Size(45, 32)
        Me.SelectAllButton.TabIndex = 103
        Me.SelectAllButton.TabStop = False
        Me.SelectAllButton.Text = ">>>"
        Me.SelectAllButton.UseVisualStyleBackColor = True
        Me.SelectOneButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectOneButton.CausesValidation = False
        Me.SelectOneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectOneButton.Location = New System.Drawing.Point(474, 193)
        Me.SelectOneButton.Name = "SelecUno"
        Me.SelectOneButton.Size = New System.Drawing.Size(45, 32)
        Me.SelectOneButton.TabIndex = 102
        Me.SelectOneButton.TabStop = False
        Me.SelectOneButton.Text = ">"
        Me.SelectOneButton.UseVisualStyleBackColor = True
        Me.DestinationSeriesEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DestinationSeriesEditor.Location = New System.Drawing.Point(105, 440)
        Me.DestinationSeriesEditor.MaxLength = 6
        Me.DestinationSeriesEditor.Name = "SerieDestino"
        Me.DestinationSeriesEditor.Size = New System.Drawing.Size(74, 22)
        Me.DestinationSeriesEditor.TabIndex = 5
        Me.FinalSeriesEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalSeriesEditor.Location = New System.Drawing.Point(111, 98)
        Me.FinalSeriesEditor.MaxLength = 6
        Me.FinalSeriesEditor.Name = "SerieFinal"
        Me.FinalSeriesEditor.Size = New System.Drawing.Size(73, 22)
        Me.FinalSeriesEditor.TabIndex = 2
        Me.InitialSeriesEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialSeriesEditor.Location = New System.Drawing.Point(111, 59)
        Me.InitialSeriesEditor.MaxLength = 6
        Me.InitialSeriesEditor.Name = "SerieInicial"
        Me.InitialSeriesEditor.Size = New System.Drawing.Size(73, 22)
        Me.InitialSeriesEditor.TabIndex = 1
        Me.InitialCustomerEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialCustomerEditor.Location = New System.Drawing.Point(111, 22)
        Me.InitialCustomerEditor.MaxLength = 6
        Me.InitialCustomerEditor.Name = "ClienteInicial"
        Me.InitialCustomerEditor.Size = New System.Drawing.Size(73, 22)
        Me.InitialCustomerEditor.TabIndex = 0
        Me.ThirdDateButton.BackColor = System.Drawing.Color.Transparent
        Me.ThirdDateButton.CausesValidation = False
        Me.ThirdDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdDateButton.Location = New System.Drawing.Point(723, 440)
        Me.ThirdDateButton.Name = "BuscarFecha3"
        Me.ThirdDateButton.Size = New System.Drawing.Size(45, 23)
        Me.ThirdDateButton.TabIndex = 94
        Me.ThirdDateButton.TabStop = False
        Me.ThirdDateButton.Text = ". . ."
        Me.ThirdDateButton.UseVisualStyleBackColor = True
        Me.ThirdDateButton.Visible = False
        Me.InvoiceDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDateCaption.Location = New System.Drawing.Point(508, 440)
        Me.InvoiceDateCaption.Name = "Label9"
        Me.InvoiceDateCaption.Size = New System.Drawing.Size(108, 23)
        Me.InvoiceDateCaption.TabIndex = 92
        Me.InvoiceDateCaption.Text = "Fecha Factura"
        Me.InvoiceDateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ThirdSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.ThirdSeriesButton.CausesValidation = False
        Me.ThirdSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdSeriesButton.Location = New System.Drawing.Point(186, 440)
        Me.ThirdSeriesButton.Name = "BuscarSerie3"
        Me.ThirdSeriesButton.Size = New System.Drawing.Size(45, 23)
        Me.ThirdSeriesButton.TabIndex = 90
        Me.ThirdSeriesButton.TabStop = False
        Me.ThirdSeriesButton.Text = ". . ."
        Me.ThirdSeriesButton.UseVisualStyleBackColor = True
        Me.ThirdSeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ThirdSeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThirdSeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdSeriesLabel.Location = New System.Drawing.Point(237, 440)
        Me.ThirdSeriesLabel.Name = "DescSerie3"
        Me.ThirdSeriesLabel.Size = New System.Drawing.Size(264, 22)
        Me.ThirdSeriesLabel.TabIndex = 89
        Me.ThirdSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ThirdSeriesLabel.Value = Nothing
        Me.ThirdSeriesLabel.VerFechaLimite = New Date(0L)
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 440)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 23)
        Me.Label8.TabIndex = 88
        Me.Label8.Text = "Serie Destino"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CustomerSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.CustomerSearchButton.CausesValidation = False
        Me.CustomerSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerSearchButton.Location = New System.Drawing.Point(190, 22)
        Me.CustomerSearchButton.Name = "BuscarCliente1"
        Me.CustomerSearchButton.Size = New System.Drawing.Size(45, 22)
        Me.CustomerSearchButton.TabIndex = 82
        Me.CustomerSearchButton.TabStop = False
        Me.CustomerSearchButton.Text = ". . ."
        Me.CustomerSearchButton.UseVisualStyleBackColor = True
        Me.CustomerNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameLabel.Location = New System.Drawing.Point(241, 22)
        Me.CustomerNameLabel.Name = "DescCliente1"
        Me.CustomerNameLabel.Size = New System.Drawing.Size(462, 22)
        Me.CustomerNameLabel.TabIndex = 81
        Me.CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CustomerNameLabel.Value = Nothing
        Me.CustomerNameLabel.VerFechaLimite = New Date(0L)
        Me.CustomerCodeCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCodeCaption.Location = New System.Drawing.Point(9, 22)
        Me.CustomerCodeCaption.Name = "Label7"
        Me.CustomerCodeCaption.Size = New System.Drawing.Size(107, 22)
        Me.CustomerCodeCaption.TabIndex = 80
        Me.CustomerCodeCaption.Text = "Código Cliente"
        Me.CustomerCodeCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrintInvoicesCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintInvoicesCheck.Checked = True
        Me.PrintInvoicesCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PrintInvoicesCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintInvoicesCheck.Location = New System.Drawing.Point(781, 440)
        Me.PrintInvoicesCheck.Name = "Imprimir"
        Me.PrintInvoicesCheck.Size = New System.Drawing.Size(196, 22)
        Me.PrintInvoicesCheck.TabIndex = 7
        Me.PrintInvoicesCheck.Text = "Imprimir Facturas"
        Me.PrintInvoicesCheck.UseVisualStyleBackColor = True
        Me.FinalDateButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalDateButton.CausesValidation = False
        Me.FinalDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateButton.Location = New System.Drawing.Point(938, 59)
        Me.FinalDateButton.Name = "BuscarFecha2"
        Me.FinalDateButton.Size = New System.Drawing.Size(45, 22)
        Me.FinalDateButton.TabIndex = 64
        Me.FinalDateButton.TabStop = False
        Me.FinalDateButton.Text = ". . ."
        Me.FinalDateButton.UseVisualStyleBackColor = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(719, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 22)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Fecha Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InitialDateButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialDateButton.CausesValidation = False
        Me.InitialDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateButton.Location = New System.Drawing.Point(938, 22)
        Me.InitialDateButton.Name = "BuscarFecha1"
        Me.InitialDateButton.Size = New System.Drawing.Size(45, 22)
        Me.InitialDateButton.TabIndex = 61
        Me.InitialDateButton.TabStop = False
        Me.InitialDateButton.Text = ". . ."
        Me.InitialDateButton.UseVisualStyleBackColor = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(719, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 22)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Fecha Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FinalSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalSeriesButton.CausesValidation = False
        Me.FinalSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalSeriesButton.Location = New System.Drawing.Point(190, 98)
        Me.FinalSeriesButton.Name = "BuscarSerie2"
        Me.FinalSeriesButton.Size = New System.Drawing.Size(45, 22)
        Me.FinalSeriesButton.TabIndex = 58
        Me.FinalSeriesButton.TabStop = False
        Me.FinalSeriesButton.Text = ". . ."
        Me.FinalSeriesButton.UseVisualStyleBackColor = True
        Me.FinalSeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalSeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalSeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalSeriesLabel.Location = New System.Drawing.Point(241, 98)
        Me.FinalSeriesLabel.Name = "DescSerie2"
        Me.FinalSeriesLabel.Size = New System.Drawing.Size(462, 22)
        Me.FinalSeriesLabel.TabIndex = 57
        Me.FinalSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalSeriesLabel.Value = Nothing
        Me.FinalSeriesLabel.VerFechaLimite = New Date(0L)
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 22)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Serie Final"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InitialSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialSeriesButton.CausesValidation = False
        Me.InitialSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialSeriesButton.Location = New System.Drawing.Point(190, 59)
        Me.InitialSeriesButton.Name = "BuscarSerie1"
        Me.InitialSeriesButton.Size = New System.Drawing.Size(45, 22)
        Me.InitialSeriesButton.TabIndex = 55
        Me.InitialSeriesButton.TabStop = False
        Me.InitialSeriesButton.Text = ". . ."
        Me.InitialSeriesButton.UseVisualStyleBackColor = True
        Me.InitialSeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialSeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialSeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialSeriesLabel.Location = New System.Drawing.Point(241, 59)
        Me.InitialSeriesLabel.Name = "DescSerie1"
        Me.InitialSeriesLabel.Size = New System.Drawing.Size(462, 22)
        Me.InitialSeriesLabel.TabIndex = 54
        Me.InitialSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialSeriesLabel.Value = Nothing
        Me.InitialSeriesLabel.VerFechaLimite = New Date(0L)
        Me.InitialSeriesCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialSeriesCaption.Location = New System.Drawing.Point(9, 59)
        Me.InitialSeriesCaption.Name = "Label6"
        Me.InitialSeriesCaption.Size = New System.Drawing.Size(107, 22)
        Me.InitialSeriesCaption.TabIndex = 53
        Me.InitialSeriesCaption.Text = "Serie Inicial"
        Me.InitialSeriesCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ErrorsPanel.BackColor = System.Drawing.Color.White
        Me.ErrorsPanel.Controls.Add(Me.ErrorsButtonPanel)
        Me.ErrorsPanel.Controls.Add(Me.ErrorsTitleLabel)
        Me.ErrorsPanel.Controls.Add(Me.ErrorsTextBox)
        Me.ErrorsPanel.Location = New System.Drawing.Point(6, 7)
        Me.ErrorsPanel.Name = "PanelErroresEnFacturacion"
        Me.ErrorsPanel.Size = New System.Drawing.Size(1000, 608)
        Me.ErrorsPanel.TabIndex = 23
        Me.ErrorsPanel.Visible = False
        Me.ErrorsButtonPanel.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.ErrorsButtonPanel.Controls.Add(Me.EscapeExitButton)
        Me.ErrorsButtonPanel.Controls.Add(Me.PrintWindowTextBox)
        Me.ErrorsButtonPanel.Controls.Add(Me.PrintButton)
        Me.ErrorsButtonPanel.Location = New System.Drawing.Point(1, 531)
        Me.ErrorsButtonPanel.Name = "Panel5"
        Me.ErrorsButtonPanel.Size = New System.Drawing.Size(998, 76)
        Me.ErrorsButtonPanel.TabIndex = 100
        Me.EscapeExitButton.Appearance = Appearance10
        Me.EscapeExitButton.BackColor = System.Drawing.Color.Transparent
        Me.EscapeExitButton.ConHover = True
        Me.EscapeExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EscapeExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EscapeExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.EscapeExitButton.Image = Nothing
        Me.EscapeExitButton.Location = New System.Drawing.Point(46, 22)
        Me.EscapeExitButton.Name = "Funcion3"
        Me.EscapeExitButton.PressedAppearance = Appearance10
        Me.EscapeExitButton.Size = New System.Drawing.Size(168, 33)
        Me.EscapeExitButton.TabIndex = 96
        Me.EscapeExitButton.Text = "Salir -Esc-"
        Me.EscapeExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EscapeExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        Me.PrintWindowTextBox.Location = New System.Drawing.Point(481, 25)
        Me.PrintWindowTextBox.Name = "VentanaImpre"
        Me.PrintWindowTextBox.Size = New System.Drawing.Size(77, 21)
        Me.PrintWindowTextBox.TabIndex = 99
        Me.PrintWindowTextBox.Visible = False
        Me.PrintButton.Appearance = Appearance11
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(799, 22)
        Me.PrintButton.Name = "Funcion4"
        Me.PrintButton.PressedAppearance = Appearance11
        Me.PrintButton.Size = New System.Drawing.Size(155, 33)
        Me.PrintButton.TabIndex = 98
        Me.PrintButton.Text = "Imprimir -F2-"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        Me.ErrorsTitleLabel.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.ErrorsTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorsTitleLabel.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorsTitleLabel.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.ErrorsTitleLabel.Location = New System.Drawing.Point(6, 6)
        Me.ErrorsTitleLabel.Name = "Label10"
        Me.ErrorsTitleLabel.Size = New System.Drawing.Size(985, 38)
        Me.ErrorsTitleLabel.TabIndex = 97
        Me.ErrorsTitleLabel.Text = "LISTA DE ERRORES EN EL PROCESO DE FACTURACIÓN"
        Me.ErrorsTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrorsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorsTextBox.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.ErrorsTextBox.ForeColor = System.Drawing.Color.Black
        Me.ErrorsTextBox.Location = New System.Drawing.Point(6, 51)
        Me.ErrorsTextBox.Multiline = True
        Me.ErrorsTextBox.Name = "Ventana"
        Me.ErrorsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ErrorsTextBox.Size = New System.Drawing.Size(985, 471)
        Me.ErrorsTextBox.TabIndex = 0
        Me.PrintDialogBox.UseEXDialog = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 622)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormFacturacionSelecAlbaGestion"
        Me.ShowInTaskbar = False
        Me.Text = "PROCESO DE FACTURACIÓN POR SELECCIÓN DE ALBARANES"
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.OperationDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonsPanel.ResumeLayout(False)
        CType(Me.ShipmentDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RightGridPanel.ResumeLayout(False)
        CType(Me.RightGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNoteSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAlbaranesGestion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LeftGridPanel.ResumeLayout(False)
        CType(Me.LeftGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinationSeriesEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalSeriesEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialSeriesEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialCustomerEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ErrorsPanel.ResumeLayout(False)
        Me.ErrorsPanel.PerformLayout()
        Me.ErrorsButtonPanel.ResumeLayout(False)
        Me.ErrorsButtonPanel.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FinalDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InitialDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FinalSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalSeriesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents InitialSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialSeriesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialSeriesCaption As System.Windows.Forms.Label
    Friend WithEvents PrintInvoicesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CustomerSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CustomerNameLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents CustomerCodeCaption As System.Windows.Forms.Label
    Friend WithEvents ThirdDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InvoiceDateCaption As System.Windows.Forms.Label
    Friend WithEvents ThirdSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ThirdSeriesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InvoiceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DestinationSeriesEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FinalSeriesEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InitialSeriesEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InitialCustomerEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ErrorsPanel As System.Windows.Forms.Panel
    Friend WithEvents EscapeExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ErrorsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorsTitleLabel As System.Windows.Forms.Label
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintWindowTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RemoveOneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RemoveAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectOneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SearchDeliveryNotesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LeftGridPanel As System.Windows.Forms.Panel
    Friend WithEvents RightGridPanel As System.Windows.Forms.Panel
    Friend WithEvents PendingTotalCaption As System.Windows.Forms.Label
    Friend WithEvents TotalToInvoiceCaption As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PendingLabel As CapaUtil.TellaNoLabelFormat
    Private WithEvents LeftGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DeliveryNoteSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsAlbaranesGestion As CapaDatos_Gestion.DsAlbaranesGestion
    Private WithEvents RightGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PrintDialogBox As System.Windows.Forms.PrintDialog
    Friend WithEvents RespectMinimumCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FinalDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents InitialDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ShipmentDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ErrorsButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents PendingPdfCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OperationDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents OperationDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
