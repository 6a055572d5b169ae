<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateNotesFromInvoicesForm
    Inherits CapaUtil.FormBaseVisual

    'REQUERIDO POR EL DISEÑADOR DE WINDOWS FORMS
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVenta_Cabecera", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva1")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec1")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base1")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva1")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec1")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva2")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec2")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base2")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva2")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec2")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva3")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec3")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base3")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva3")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec3")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva4")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec4")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base4")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva4")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec4")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva5")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec5")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base5")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva5")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec5")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Bases")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_Antes_Dto")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ivas")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Rec")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Factura")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Fiscal")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Comercial")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Cliente")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Cliente")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Cliente")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Envio")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Envio")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Envio")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Envio")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Envio")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Envio")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Punto_Verde")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Dto")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Dto")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Reten_Fiscal")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_Reten_Fiscal")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Reten_Fiscal")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Reten_Comercial")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_Reten_Comercial")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Reten_Comercial")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_A_Liquidar")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicio_Cta_IBAN")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Corriente")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobros_Total_Pagado")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobros_Total_Pendiente")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Remesa")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Dto_ProntoPago")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Dto_ProntoPago")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Financiacion")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Financiacion")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_Dto_ProntoPago")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_Financiacion")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nif_Cliente")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_Comunicaciones")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibido_Comunicaciones")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_FraRectificada")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectidicada_Serie")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_NumFactura")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Fecha")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Importe")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto1")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto2")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto3")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delegacion")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Delegacion")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Delegacion")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Delegacion")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Delegacion")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Delegacion")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Delegacion")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Delegacion")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Delegacion")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Delegacion")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil_Delegacion")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Delegacion")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Envio")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Envio")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil_Envio")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Envio")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoDocumento_Cliente")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ControlFiscalIdentificativo")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ControlFiscalQR")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ControlFiscalIdentificativo1")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ControlFiscalIdentificativo2")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Impresiones")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_WebLink")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_FacturasVenta_Vto_FacturasVenta_Cabecera")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera", 0)
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Bases")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ivas")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Recargos")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Punto_Verde")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base1")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base2")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base3")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base4")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base5")
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva1")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva2")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva3")
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva4")
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva5")
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva1")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva2")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva3")
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva4")
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva5")
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec1")
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec2")
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec3")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec4")
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec5")
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec1")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec2")
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec3")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec4")
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec5")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_1")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_2")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_3")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_4")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_5")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia_Albaran")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacturasVenta_Lineas_FacturasVentaLineasDetalle")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacturasVenta_Lineas_VistaLineasFactura")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVenta_Lineas_FacturasVentaLineasDetalle", 1)
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Factura")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Almacen")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Lote")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Representante")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Recargo")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Punto_Verde")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Punto_Verde")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones_Factur")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux", 2)
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StrTyCConcatenado")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StrTyCAgrupado")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux", 2)
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StrNumerosDeSerie")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVenta_Lineas_VistaLineasFactura", 1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Producto_Servicio")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VistaLineasFactura_VistaSubLineasFactura")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VistaLineasFactura_VistaSubLineasFactura", 5)
        Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_FacturasVenta_Vto_FacturasVenta_Cabecera", 0)
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Medio_De_Cobro")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_MedioCobro")
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Remesa")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagado")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pago")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Devolucion")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_Devolucion")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobro_Desde_Tpv")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Forma_Pago")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo_Impreso")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Bancaria")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha4 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AllNotesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SearchDate4Button = New CapaUtil.TellaNoBotonClick()
        Me.AllNotesDate = New CapaUtil.TellaNoEditorFecha()
        Me.NotesDateSeriesOption = New CapaUtil.TellaNoEditorOption()
        Me.NotesSeriesLabel = New System.Windows.Forms.Label()
        Me.SearchSeries3Button = New CapaUtil.TellaNoBotonClick()
        Me.AllNotesSeriesDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.AllNotesSeriesDescription = New CapaUtil.TellaNoLabelFormat()
        Me.SingleNoteGroupBox = New System.Windows.Forms.GroupBox()
        Me.SingleNoteCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SearchDate3Button = New CapaUtil.TellaNoBotonClick()
        Me.SingleNoteDate = New CapaUtil.TellaNoEditorFecha()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.SingleNoteSeriesDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.SingleNoteSeriesDescription = New CapaUtil.TellaNoLabelFormat()
        Me.NegativeUnitsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.InvoicesGrid = New CapaUtil.TellaNoGrid()
        Me.InvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicesDataSet = New CapaDatos_Gestion.DsFacturasGestion()
        Me.ButtonsPanel = New System.Windows.Forms.Panel()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CreateNotesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FinalDate = New CapaUtil.TellaNoEditorFecha()
        Me.InitialDate = New CapaUtil.TellaNoEditorFecha()
        Me.SearchInvoicesButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalSeriesBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InitialSeriesBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InitialCustomerBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SearchCustomerButton = New CapaUtil.TellaNoBotonClick()
        Me.CustomerDescriptionLabel = New CapaUtil.TellaNoLabelFormat()
        Me.CustomerCodeLabel = New System.Windows.Forms.Label()
        Me.SearchDate2Button = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SearchDate1Button = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SearchSeries2Button = New CapaUtil.TellaNoBotonClick()
        Me.FinalSeriesDescriptionLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SearchSeries1Button = New CapaUtil.TellaNoBotonClick()
        Me.InitialSeriesDescriptionLabel = New CapaUtil.TellaNoLabelFormat()
        Me.InitialSeriesLabel = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AllNotesDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesDateSeriesOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SingleNoteGroupBox.SuspendLayout()
        CType(Me.SingleNoteDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonsPanel.SuspendLayout()
        CType(Me.FinalDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalSeriesBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialSeriesBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialCustomerBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(1012, 704)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.SingleNoteGroupBox)
        Me.Panel1.Controls.Add(Me.NegativeUnitsCheck)
        Me.Panel1.Controls.Add(Me.InvoicesGrid)
        Me.Panel1.Controls.Add(Me.ButtonsPanel)
        Me.Panel1.Controls.Add(Me.FinalDate)
        Me.Panel1.Controls.Add(Me.InitialDate)
        Me.Panel1.Controls.Add(Me.SearchInvoicesButton)
        Me.Panel1.Controls.Add(Me.FinalSeriesBox)
        Me.Panel1.Controls.Add(Me.InitialSeriesBox)
        Me.Panel1.Controls.Add(Me.InitialCustomerBox)
        Me.Panel1.Controls.Add(Me.SearchCustomerButton)
        Me.Panel1.Controls.Add(Me.CustomerDescriptionLabel)
        Me.Panel1.Controls.Add(Me.CustomerCodeLabel)
        Me.Panel1.Controls.Add(Me.SearchDate2Button)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.SearchDate1Button)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.SearchSeries2Button)
        Me.Panel1.Controls.Add(Me.FinalSeriesDescriptionLabel)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.SearchSeries1Button)
        Me.Panel1.Controls.Add(Me.InitialSeriesDescriptionLabel)
        Me.Panel1.Controls.Add(Me.InitialSeriesLabel)
        Me.Panel1.Location = New System.Drawing.Point(6, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 697)
        Me.Panel1.TabIndex = 22
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.AllNotesCheck)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.SearchDate4Button)
        Me.GroupBox1.Controls.Add(Me.AllNotesDate)
        Me.GroupBox1.Controls.Add(Me.NotesDateSeriesOption)
        Me.GroupBox1.Controls.Add(Me.NotesSeriesLabel)
        Me.GroupBox1.Controls.Add(Me.SearchSeries3Button)
        Me.GroupBox1.Controls.Add(Me.AllNotesSeriesDisplay)
        Me.GroupBox1.Controls.Add(Me.AllNotesSeriesDescription)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(519, 438)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 166)
        Me.GroupBox1.TabIndex = 441
        Me.GroupBox1.TabStop = False
        '
        'AllNotesCheck
        '
        Appearance39.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance39.FontData.BoldAsString = "True"
        Appearance39.FontData.Name = "Arial"
        Appearance39.FontData.SizeInPoints = 9.0!
        Me.AllNotesCheck.Appearance = Appearance39
        Me.AllNotesCheck.BackColor = System.Drawing.Color.Transparent
        Me.AllNotesCheck.BitAsociado = 0
        Me.AllNotesCheck.BloquearEdicion = False
        Me.AllNotesCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AllNotesCheck.Location = New System.Drawing.Point(16, 14)
        Me.AllNotesCheck.Name = "TodosLosAlbaranes"
        Me.AllNotesCheck.Size = New System.Drawing.Size(366, 20)
        Me.AllNotesCheck.TabIndex = 438
        Me.AllNotesCheck.Text = "Crear tantos albaranes como en el contenido de la factura."
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 97)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 22)
        Me.Label8.TabIndex = 439
        Me.Label8.Text = "Fecha Albaranes"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchDate4Button
        '
        Me.SearchDate4Button.BackColor = System.Drawing.Color.Transparent
        Me.SearchDate4Button.CausesValidation = False
        Me.SearchDate4Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDate4Button.Location = New System.Drawing.Point(237, 97)
        Me.SearchDate4Button.Name = "BuscarFecha4"
        Me.SearchDate4Button.Size = New System.Drawing.Size(45, 23)
        Me.SearchDate4Button.TabIndex = 94
        Me.SearchDate4Button.TabStop = False
        Me.SearchDate4Button.Text = ". . ."
        Me.SearchDate4Button.UseVisualStyleBackColor = True
        '
        'AllNotesDate
        '
        Appearance41.BackColor = System.Drawing.Color.White
        Appearance41.BackColorDisabled = System.Drawing.Color.White
        Me.AllNotesDate.Appearance = Appearance41
        Me.AllNotesDate.DataFilter = FiltroGridFecha1
        Me.AllNotesDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AllNotesDate.Location = New System.Drawing.Point(129, 97)
        Me.AllNotesDate.Name = "FechaTodosLosAlbaranes"
        Me.AllNotesDate.Size = New System.Drawing.Size(102, 22)
        Me.AllNotesDate.TabIndex = 129
        '
        'NotesDateSeriesOption
        '
        Appearance42.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance42.FontData.BoldAsString = "True"
        Appearance42.FontData.Name = "Arial"
        Appearance42.FontData.SizeInPoints = 9.0!
        Me.NotesDateSeriesOption.Appearance = Appearance42
        Me.NotesDateSeriesOption.BackColor = System.Drawing.Color.Transparent
        Me.NotesDateSeriesOption.BloquearEdicion = False
        Me.NotesDateSeriesOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.NotesDateSeriesOption.ItemAppearance = Appearance40
        Me.NotesDateSeriesOption.ItemOrigin = New System.Drawing.Point(2, 0)
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "A una Fecha y Serie"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Respetar la Fecha y Serie de los Albaranes"
        Me.NotesDateSeriesOption.Items.Add(ValueListItem1)
        Me.NotesDateSeriesOption.Items.Add(ValueListItem2)
        Me.NotesDateSeriesOption.ItemSpacingHorizontal = 2
        Me.NotesDateSeriesOption.ItemSpacingVertical = 4
        Me.NotesDateSeriesOption.Location = New System.Drawing.Point(66, 45)
        Me.NotesDateSeriesOption.Name = "TipoFechaSerieAlbaranes"
        Me.NotesDateSeriesOption.Size = New System.Drawing.Size(268, 38)
        Me.NotesDateSeriesOption.TabIndex = 133
        Me.NotesDateSeriesOption.ValueMember = "1"
        '
        'NotesSeriesLabel
        '
        Me.NotesSeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesSeriesLabel.Location = New System.Drawing.Point(16, 131)
        Me.NotesSeriesLabel.Name = "Label9"
        Me.NotesSeriesLabel.Size = New System.Drawing.Size(109, 22)
        Me.NotesSeriesLabel.TabIndex = 437
        Me.NotesSeriesLabel.Text = "Serie Albaranes"
        Me.NotesSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchSeries3Button
        '
        Me.SearchSeries3Button.BackColor = System.Drawing.Color.Transparent
        Me.SearchSeries3Button.CausesValidation = False
        Me.SearchSeries3Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchSeries3Button.Location = New System.Drawing.Point(237, 131)
        Me.SearchSeries3Button.Name = "BuscarSerie3"
        Me.SearchSeries3Button.Size = New System.Drawing.Size(45, 22)
        Me.SearchSeries3Button.TabIndex = 432
        Me.SearchSeries3Button.TabStop = False
        Me.SearchSeries3Button.Text = "..."
        Me.SearchSeries3Button.UseVisualStyleBackColor = True
        '
        'AllNotesSeriesDisplay
        '
        Me.AllNotesSeriesDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AllNotesSeriesDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AllNotesSeriesDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllNotesSeriesDisplay.Location = New System.Drawing.Point(129, 131)
        Me.AllNotesSeriesDisplay.Name = "SerieTodosLosAlbaranes"
        Me.AllNotesSeriesDisplay.Size = New System.Drawing.Size(102, 22)
        Me.AllNotesSeriesDisplay.TabIndex = 433
        Me.AllNotesSeriesDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AllNotesSeriesDisplay.Value = Nothing
        Me.AllNotesSeriesDisplay.VerFechaLimite = New Date(CType(0, Long))
        '
        'AllNotesSeriesDescription
        '
        Me.AllNotesSeriesDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AllNotesSeriesDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AllNotesSeriesDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllNotesSeriesDescription.Location = New System.Drawing.Point(288, 132)
        Me.AllNotesSeriesDescription.Name = "DescSerie3"
        Me.AllNotesSeriesDescription.Size = New System.Drawing.Size(170, 21)
        Me.AllNotesSeriesDescription.TabIndex = 434
        Me.AllNotesSeriesDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AllNotesSeriesDescription.Value = Nothing
        Me.AllNotesSeriesDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'SingleNoteGroupBox
        '
        Me.SingleNoteGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.SingleNoteGroupBox.Controls.Add(Me.SingleNoteCheck)
        Me.SingleNoteGroupBox.Controls.Add(Me.Label1)
        Me.SingleNoteGroupBox.Controls.Add(Me.SearchDate3Button)
        Me.SingleNoteGroupBox.Controls.Add(Me.SingleNoteDate)
        Me.SingleNoteGroupBox.Controls.Add(Me.Label5)
        Me.SingleNoteGroupBox.Controls.Add(Me.BuscarSerie)
        Me.SingleNoteGroupBox.Controls.Add(Me.SingleNoteSeriesDisplay)
        Me.SingleNoteGroupBox.Controls.Add(Me.SingleNoteSeriesDescription)
        Me.SingleNoteGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleNoteGroupBox.Location = New System.Drawing.Point(12, 483)
        Me.SingleNoteGroupBox.Name = "GroupBox32"
        Me.SingleNoteGroupBox.Size = New System.Drawing.Size(495, 121)
        Me.SingleNoteGroupBox.TabIndex = 440
        Me.SingleNoteGroupBox.TabStop = False
        '
        'SingleNoteCheck
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.SingleNoteCheck.Appearance = Appearance2
        Me.SingleNoteCheck.BackColor = System.Drawing.Color.Transparent
        Me.SingleNoteCheck.BitAsociado = 0
        Me.SingleNoteCheck.BloquearEdicion = False
        Me.SingleNoteCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SingleNoteCheck.Location = New System.Drawing.Point(16, 20)
        Me.SingleNoteCheck.Name = "UnSoloAlbaran"
        Me.SingleNoteCheck.Size = New System.Drawing.Size(438, 20)
        Me.SingleNoteCheck.TabIndex = 438
        Me.SingleNoteCheck.Text = "Crear un solo albarán con todas las líneas del contenido de la factura"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 22)
        Me.Label1.TabIndex = 439
        Me.Label1.Text = "Fecha Albarán"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchDate3Button
        '
        Me.SearchDate3Button.BackColor = System.Drawing.Color.Transparent
        Me.SearchDate3Button.CausesValidation = False
        Me.SearchDate3Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDate3Button.Location = New System.Drawing.Point(221, 46)
        Me.SearchDate3Button.Name = "BuscarFecha3"
        Me.SearchDate3Button.Size = New System.Drawing.Size(45, 23)
        Me.SearchDate3Button.TabIndex = 94
        Me.SearchDate3Button.TabStop = False
        Me.SearchDate3Button.Text = ". . ."
        Me.SearchDate3Button.UseVisualStyleBackColor = True
        '
        'SingleNoteDate
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColorDisabled = System.Drawing.Color.White
        Me.SingleNoteDate.Appearance = Appearance15
        Me.SingleNoteDate.DataFilter = FiltroGridFecha2
        Me.SingleNoteDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SingleNoteDate.Location = New System.Drawing.Point(113, 46)
        Me.SingleNoteDate.Name = "FechaSoloAlbaran"
        Me.SingleNoteDate.Size = New System.Drawing.Size(102, 22)
        Me.SingleNoteDate.TabIndex = 129
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 22)
        Me.Label5.TabIndex = 437
        Me.Label5.Text = "Serie Albarán"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(221, 80)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(45, 22)
        Me.BuscarSerie.TabIndex = 432
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.UseVisualStyleBackColor = True
        '
        'SingleNoteSeriesDisplay
        '
        Me.SingleNoteSeriesDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SingleNoteSeriesDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SingleNoteSeriesDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleNoteSeriesDisplay.Location = New System.Drawing.Point(113, 80)
        Me.SingleNoteSeriesDisplay.Name = "SerieUnSoloAlbaran"
        Me.SingleNoteSeriesDisplay.Size = New System.Drawing.Size(102, 22)
        Me.SingleNoteSeriesDisplay.TabIndex = 433
        Me.SingleNoteSeriesDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SingleNoteSeriesDisplay.Value = Nothing
        Me.SingleNoteSeriesDisplay.VerFechaLimite = New Date(CType(0, Long))
        '
        'SingleNoteSeriesDescription
        '
        Me.SingleNoteSeriesDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SingleNoteSeriesDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SingleNoteSeriesDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleNoteSeriesDescription.Location = New System.Drawing.Point(272, 81)
        Me.SingleNoteSeriesDescription.Name = "DescSerie"
        Me.SingleNoteSeriesDescription.Size = New System.Drawing.Size(211, 21)
        Me.SingleNoteSeriesDescription.TabIndex = 434
        Me.SingleNoteSeriesDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SingleNoteSeriesDescription.Value = Nothing
        Me.SingleNoteSeriesDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'NegativeUnitsCheck
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.NegativeUnitsCheck.Appearance = Appearance14
        Me.NegativeUnitsCheck.BackColor = System.Drawing.Color.Transparent
        Me.NegativeUnitsCheck.BitAsociado = 0
        Me.NegativeUnitsCheck.BloquearEdicion = False
        Me.NegativeUnitsCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NegativeUnitsCheck.Location = New System.Drawing.Point(18, 455)
        Me.NegativeUnitsCheck.Name = "TipoUnidades"
        Me.NegativeUnitsCheck.Size = New System.Drawing.Size(308, 20)
        Me.NegativeUnitsCheck.TabIndex = 436
        Me.NegativeUnitsCheck.Text = "Crear los albaranes con unidades en negativo."
        '
        'InvoicesGrid
        '
        Me.InvoicesGrid.ArribaAbajo = False
        Me.InvoicesGrid.AsignarLayoutEdicion = False
        Me.InvoicesGrid.AsignarLayoutLectura = False
        Me.InvoicesGrid.BloquearEdicion = False
        Me.InvoicesGrid.DataSource = Me.InvoicesBindingSource
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn5.Header.VisiblePosition = 1
        UltraGridColumn10.Header.VisiblePosition = 2
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridColumn12.Header.VisiblePosition = 4
        UltraGridColumn13.Header.VisiblePosition = 5
        UltraGridColumn14.Header.VisiblePosition = 6
        UltraGridColumn15.Header.VisiblePosition = 7
        UltraGridColumn16.Header.VisiblePosition = 8
        UltraGridColumn17.Header.VisiblePosition = 9
        UltraGridColumn18.Header.VisiblePosition = 10
        UltraGridColumn19.Header.VisiblePosition = 11
        UltraGridColumn20.Header.VisiblePosition = 12
        UltraGridColumn21.Header.VisiblePosition = 13
        UltraGridColumn22.Header.VisiblePosition = 14
        UltraGridColumn23.Header.VisiblePosition = 15
        UltraGridColumn24.Header.VisiblePosition = 16
        UltraGridColumn25.Header.VisiblePosition = 17
        UltraGridColumn26.Header.VisiblePosition = 18
        UltraGridColumn27.Header.VisiblePosition = 19
        UltraGridColumn28.Header.VisiblePosition = 20
        UltraGridColumn29.Header.VisiblePosition = 21
        UltraGridColumn30.Header.VisiblePosition = 22
        UltraGridColumn31.Header.VisiblePosition = 23
        UltraGridColumn32.Header.VisiblePosition = 24
        UltraGridColumn33.Header.VisiblePosition = 25
        UltraGridColumn34.Header.VisiblePosition = 26
        UltraGridColumn35.Header.VisiblePosition = 27
        UltraGridColumn36.Header.VisiblePosition = 28
        UltraGridColumn37.Header.VisiblePosition = 29
        UltraGridColumn38.Header.VisiblePosition = 30
        UltraGridColumn39.Header.VisiblePosition = 31
        UltraGridColumn40.Header.VisiblePosition = 32
        UltraGridColumn41.Header.VisiblePosition = 33
        UltraGridColumn42.Header.VisiblePosition = 34
        UltraGridColumn43.Header.VisiblePosition = 35
        UltraGridColumn44.Header.VisiblePosition = 36
        UltraGridColumn45.Header.VisiblePosition = 37
        UltraGridColumn46.Header.VisiblePosition = 38
        UltraGridColumn47.Header.VisiblePosition = 39
        UltraGridColumn48.Header.VisiblePosition = 40
        UltraGridColumn49.Header.VisiblePosition = 41
        UltraGridColumn50.Header.VisiblePosition = 42
        UltraGridColumn51.Header.VisiblePosition = 43
        UltraGridColumn52.Header.VisiblePosition = 44
        UltraGridColumn53.Header.VisiblePosition = 45
        UltraGridColumn54.Header.VisiblePosition = 46
        UltraGridColumn55.Header.VisiblePosition = 47
        UltraGridColumn56.Header.VisiblePosition = 48
        UltraGridColumn57.Header.VisiblePosition = 49
        UltraGridColumn58.Header.VisiblePosition = 50
        UltraGridColumn59.Header.VisiblePosition = 51
        UltraGridColumn60.Header.VisiblePosition = 52
        UltraGridColumn61.Header.VisiblePosition = 53
        UltraGridColumn62.Header.VisiblePosition = 54
        UltraGridColumn63.Header.VisiblePosition = 55
        UltraGridColumn64.Header.VisiblePosition = 56
        UltraGridColumn65.Header.VisiblePosition = 57
        UltraGridColumn66.Header.VisiblePosition = 58
        UltraGridColumn67.Header.VisiblePosition = 59
        UltraGridColumn68.Header.VisiblePosition = 60
        UltraGridColumn69.Header.VisiblePosition = 61
        UltraGridColumn70.Header.VisiblePosition = 62
        UltraGridColumn71.Header.VisiblePosition = 63
        UltraGridColumn72.Header.VisiblePosition = 64
        UltraGridColumn73.Header.VisiblePosition = 65
        UltraGridColumn74.Header.VisiblePosition = 66
        UltraGridColumn75.Header.VisiblePosition = 67
        UltraGridColumn76.Header.VisiblePosition = 68
        UltraGridColumn77.Header.VisiblePosition = 69
        UltraGridColumn78.Header.VisiblePosition = 70
        UltraGridColumn79.Header.VisiblePosition = 71
        UltraGridColumn80.Header.VisiblePosition = 72
        UltraGridColumn81.Header.VisiblePosition = 73
        UltraGridColumn82.Header.VisiblePosition = 74
        UltraGridColumn83.Header.VisiblePosition = 75
        UltraGridColumn84.Header.VisiblePosition = 76
        UltraGridColumn85.Header.VisiblePosition = 77
        UltraGridColumn86.Header.VisiblePosition = 78
        UltraGridColumn87.Header.VisiblePosition = 79
        UltraGridColumn88.Header.VisiblePosition = 80
        UltraGridColumn89.Header.VisiblePosition = 81
        UltraGridColumn90.Header.VisiblePosition = 82
        UltraGridColumn91.Header.VisiblePosition = 83
        UltraGridColumn92.Header.VisiblePosition = 84
        UltraGridColumn93.Header.VisiblePosition = 85
        UltraGridColumn94.Header.VisiblePosition = 86
        UltraGridColumn95.Header.VisiblePosition = 87
        UltraGridColumn96.Header.VisiblePosition = 88
        UltraGridColumn97.Header.VisiblePosition = 90
        UltraGridColumn98.Header.VisiblePosition = 92
        UltraGridColumn99.Header.VisiblePosition = 93
        UltraGridColumn100.Header.VisiblePosition = 94
        UltraGridColumn101.Header.VisiblePosition = 95
        UltraGridColumn102.Header.VisiblePosition = 96
        UltraGridColumn103.Header.VisiblePosition = 97
        UltraGridColumn104.Header.VisiblePosition = 98
        UltraGridColumn105.Header.VisiblePosition = 99
        UltraGridColumn106.Header.VisiblePosition = 100
        UltraGridColumn107.Header.VisiblePosition = 101
        UltraGridColumn108.Header.VisiblePosition = 103
        UltraGridColumn109.Header.VisiblePosition = 102
        UltraGridColumn110.Header.VisiblePosition = 104
        UltraGridColumn111.Header.VisiblePosition = 105
        UltraGridColumn112.Header.VisiblePosition = 106
        UltraGridColumn113.Header.VisiblePosition = 107
        UltraGridColumn114.Header.VisiblePosition = 108
        UltraGridColumn115.Header.VisiblePosition = 109
        UltraGridColumn116.Header.VisiblePosition = 89
        UltraGridColumn117.Header.VisiblePosition = 91
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn5, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117})
        UltraGridBand1.SummaryFooterCaption = "TOTALES ...."
        UltraGridBand1.UseRowLayout = True
        UltraGridColumn118.Header.VisiblePosition = 0
        UltraGridColumn119.Header.VisiblePosition = 1
        UltraGridColumn120.Header.VisiblePosition = 2
        UltraGridColumn121.Header.VisiblePosition = 3
        UltraGridColumn122.Header.VisiblePosition = 4
        UltraGridColumn123.Header.VisiblePosition = 5
        UltraGridColumn124.Header.VisiblePosition = 6
        UltraGridColumn125.Header.VisiblePosition = 7
        UltraGridColumn126.Header.VisiblePosition = 8
        UltraGridColumn127.Header.VisiblePosition = 9
        UltraGridColumn128.Header.VisiblePosition = 10
        UltraGridColumn129.Header.VisiblePosition = 11
        UltraGridColumn130.Header.VisiblePosition = 12
        UltraGridColumn131.Header.VisiblePosition = 13
        UltraGridColumn132.Header.VisiblePosition = 14
        UltraGridColumn133.Header.VisiblePosition = 15
        UltraGridColumn134.Header.VisiblePosition = 16
        UltraGridColumn135.Header.VisiblePosition = 17
        UltraGridColumn136.Header.VisiblePosition = 18
        UltraGridColumn137.Header.VisiblePosition = 19
        UltraGridColumn138.Header.VisiblePosition = 20
        UltraGridColumn139.Header.VisiblePosition = 21
        UltraGridColumn140.Header.VisiblePosition = 22
        UltraGridColumn141.Header.VisiblePosition = 23
        UltraGridColumn142.Header.VisiblePosition = 24
        UltraGridColumn143.Header.VisiblePosition = 25
        UltraGridColumn144.Header.VisiblePosition = 26
        UltraGridColumn145.Header.VisiblePosition = 27
        UltraGridColumn146.Header.VisiblePosition = 28
        UltraGridColumn147.Header.VisiblePosition = 29
        UltraGridColumn148.Header.VisiblePosition = 30
        UltraGridColumn149.Header.VisiblePosition = 31
        UltraGridColumn150.Header.VisiblePosition = 32
        UltraGridColumn151.Header.VisiblePosition = 33
        UltraGridColumn152.Header.VisiblePosition = 34
        UltraGridColumn153.Header.VisiblePosition = 35
        UltraGridColumn154.Header.VisiblePosition = 36
        UltraGridColumn155.Header.VisiblePosition = 37
        UltraGridColumn156.Header.VisiblePosition = 38
        UltraGridColumn157.Header.VisiblePosition = 39
        UltraGridColumn158.Header.VisiblePosition = 40
        UltraGridColumn159.Header.VisiblePosition = 41
        UltraGridColumn160.Header.VisiblePosition = 42
        UltraGridColumn161.Header.VisiblePosition = 43
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161})
        UltraGridColumn162.Header.VisiblePosition = 0
        UltraGridColumn163.Header.VisiblePosition = 1
        UltraGridColumn164.Header.VisiblePosition = 2
        UltraGridColumn165.Header.VisiblePosition = 3
        UltraGridColumn166.Header.VisiblePosition = 4
        UltraGridColumn167.Header.VisiblePosition = 5
        UltraGridColumn168.Header.VisiblePosition = 6
        UltraGridColumn169.Header.VisiblePosition = 7
        UltraGridColumn170.Header.VisiblePosition = 8
        UltraGridColumn171.Header.VisiblePosition = 9
        UltraGridColumn172.Header.VisiblePosition = 10
        UltraGridColumn173.Header.VisiblePosition = 11
        UltraGridColumn174.Header.VisiblePosition = 12
        UltraGridColumn175.Header.VisiblePosition = 13
        UltraGridColumn176.Header.VisiblePosition = 14
        UltraGridColumn177.Header.VisiblePosition = 15
        UltraGridColumn178.Header.VisiblePosition = 16
        UltraGridColumn179.Header.VisiblePosition = 17
        UltraGridColumn180.Header.VisiblePosition = 18
        UltraGridColumn181.Header.VisiblePosition = 19
        UltraGridColumn182.Header.VisiblePosition = 20
        UltraGridColumn183.Header.VisiblePosition = 21
        UltraGridColumn184.Header.VisiblePosition = 22
        UltraGridColumn185.Header.VisiblePosition = 23
        UltraGridColumn186.Header.VisiblePosition = 24
        UltraGridColumn187.Header.VisiblePosition = 25
        UltraGridColumn188.Header.VisiblePosition = 27
        UltraGridColumn189.Header.VisiblePosition = 26
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189})
        UltraGridColumn190.Header.VisiblePosition = 0
        UltraGridColumn191.Header.VisiblePosition = 1
        UltraGridColumn192.Header.VisiblePosition = 2
        UltraGridColumn193.Header.VisiblePosition = 3
        UltraGridColumn194.Header.VisiblePosition = 4
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194})
        UltraGridColumn195.Header.VisiblePosition = 0
        UltraGridColumn196.Header.VisiblePosition = 1
        UltraGridColumn197.Header.VisiblePosition = 2
        UltraGridColumn198.Header.VisiblePosition = 3
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198})
        Appearance1.BackColor = System.Drawing.Color.White
        UltraGridColumn1.Header.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        Appearance3.BackColor = System.Drawing.Color.White
        UltraGridColumn6.Header.Appearance = Appearance3
        UltraGridColumn6.Header.VisiblePosition = 3
        UltraGridColumn7.Header.VisiblePosition = 4
        UltraGridColumn8.Header.VisiblePosition = 5
        UltraGridColumn9.Header.VisiblePosition = 6
        UltraGridColumn199.Header.VisiblePosition = 7
        UltraGridColumn200.Header.VisiblePosition = 8
        UltraGridColumn201.Header.VisiblePosition = 9
        UltraGridColumn202.Header.VisiblePosition = 10
        UltraGridColumn223.Header.VisiblePosition = 11
        UltraGridColumn224.Header.VisiblePosition = 12
        UltraGridColumn225.Header.VisiblePosition = 13
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225})
        UltraGridColumn226.Header.VisiblePosition = 0
        UltraGridColumn227.Header.VisiblePosition = 1
        UltraGridColumn228.Header.VisiblePosition = 2
        UltraGridColumn229.Header.VisiblePosition = 3
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn226, UltraGridColumn227, UltraGridColumn228, UltraGridColumn229})
        UltraGridColumn203.Header.VisiblePosition = 0
        UltraGridColumn204.Header.VisiblePosition = 1
        UltraGridColumn205.Header.VisiblePosition = 2
        UltraGridColumn206.Header.VisiblePosition = 3
        UltraGridColumn207.Header.VisiblePosition = 4
        UltraGridColumn208.Header.VisiblePosition = 5
        UltraGridColumn209.Header.VisiblePosition = 6
        UltraGridColumn210.Header.VisiblePosition = 7
        UltraGridColumn211.Header.VisiblePosition = 8
        UltraGridColumn212.Header.VisiblePosition = 9
        UltraGridColumn213.Header.VisiblePosition = 10
        UltraGridColumn214.Header.VisiblePosition = 11
        UltraGridColumn215.Header.VisiblePosition = 12
        UltraGridColumn216.Header.VisiblePosition = 13
        UltraGridColumn217.Header.VisiblePosition = 14
        UltraGridColumn218.Header.VisiblePosition = 15
        UltraGridColumn219.Header.VisiblePosition = 16
        UltraGridColumn220.Header.VisiblePosition = 17
        UltraGridColumn221.Header.VisiblePosition = 18
        UltraGridColumn222.Header.VisiblePosition = 19
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn203, UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210, UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222})
        Appearance4.BackColor = System.Drawing.Color.White
        UltraGridBand8.Header.Appearance = Appearance4
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.InvoicesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.InvoicesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.BackColor2 = System.Drawing.Color.SlateGray
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.Black
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.InvoicesGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.InvoicesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.InvoicesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.InvoicesGrid.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Me.InvoicesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Me.InvoicesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance9.BackColor = System.Drawing.Color.SlateGray
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Me.InvoicesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance9
        Me.InvoicesGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoicesGrid.Location = New System.Drawing.Point(12, 118)
        Me.InvoicesGrid.Name = "Grid"
        Me.InvoicesGrid.Size = New System.Drawing.Size(971, 318)
        Me.InvoicesGrid.TabIndex = 1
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
        'ButtonsPanel
        '
        Me.ButtonsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonsPanel.Controls.Add(Me.HelpButton)
        Me.ButtonsPanel.Controls.Add(Me.ExitButton)
        Me.ButtonsPanel.Controls.Add(Me.CreateNotesButton)
        Me.ButtonsPanel.Location = New System.Drawing.Point(3, 610)
        Me.ButtonsPanel.Name = "Panel6"
        Me.ButtonsPanel.Size = New System.Drawing.Size(993, 81)
        Me.ButtonsPanel.TabIndex = 130
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance10
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(422, 24)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance10
        Me.HelpButton.Size = New System.Drawing.Size(177, 33)
        Me.HelpButton.TabIndex = 97
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance11
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(47, 24)
        Me.ExitButton.Name = "Funcion2"
        Me.ExitButton.PressedAppearance = Appearance11
        Me.ExitButton.Size = New System.Drawing.Size(177, 33)
        Me.ExitButton.TabIndex = 95
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'CreateNotesButton
        '
        Me.CreateNotesButton.Appearance = Appearance12
        Me.CreateNotesButton.BackColor = System.Drawing.Color.Transparent
        Me.CreateNotesButton.ConHover = True
        Me.CreateNotesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CreateNotesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateNotesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.CreateNotesButton.Image = Nothing
        Me.CreateNotesButton.Location = New System.Drawing.Point(774, 24)
        Me.CreateNotesButton.Name = "Funcion1"
        Me.CreateNotesButton.PressedAppearance = Appearance12
        Me.CreateNotesButton.Size = New System.Drawing.Size(177, 33)
        Me.CreateNotesButton.TabIndex = 96
        Me.CreateNotesButton.Text = "Crear Albaranes"
        Me.CreateNotesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CreateNotesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FinalDate
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorDisabled = System.Drawing.Color.White
        Me.FinalDate.Appearance = Appearance13
        Me.FinalDate.DataFilter = FiltroGridFecha3
        Me.FinalDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FinalDate.Location = New System.Drawing.Point(830, 52)
        Me.FinalDate.Name = "FechaFinal"
        Me.FinalDate.Size = New System.Drawing.Size(102, 22)
        Me.FinalDate.TabIndex = 128
        '
        'InitialDate
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDate.Appearance = Appearance16
        Me.InitialDate.DataFilter = FiltroGridFecha4
        Me.InitialDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InitialDate.Location = New System.Drawing.Point(830, 22)
        Me.InitialDate.Name = "FechaInicial"
        Me.InitialDate.Size = New System.Drawing.Size(102, 22)
        Me.InitialDate.TabIndex = 127
        '
        'SearchInvoicesButton
        '
        Me.SearchInvoicesButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchInvoicesButton.CausesValidation = False
        Me.SearchInvoicesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchInvoicesButton.Location = New System.Drawing.Point(722, 80)
        Me.SearchInvoicesButton.Name = "BuscarFacturas"
        Me.SearchInvoicesButton.Size = New System.Drawing.Size(261, 27)
        Me.SearchInvoicesButton.TabIndex = 109
        Me.SearchInvoicesButton.TabStop = False
        Me.SearchInvoicesButton.Text = "Buscar Facturas"
        Me.SearchInvoicesButton.UseVisualStyleBackColor = True
        '
        'FinalSeriesBox
        '
        Me.FinalSeriesBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalSeriesBox.Location = New System.Drawing.Point(111, 84)
        Me.FinalSeriesBox.MaxLength = 6
        Me.FinalSeriesBox.Name = "SerieFinal"
        Me.FinalSeriesBox.Size = New System.Drawing.Size(73, 22)
        Me.FinalSeriesBox.TabIndex = 2
        '
        'InitialSeriesBox
        '
        Me.InitialSeriesBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialSeriesBox.Location = New System.Drawing.Point(111, 52)
        Me.InitialSeriesBox.MaxLength = 6
        Me.InitialSeriesBox.Name = "SerieInicial"
        Me.InitialSeriesBox.Size = New System.Drawing.Size(73, 22)
        Me.InitialSeriesBox.TabIndex = 1
        '
        'InitialCustomerBox
        '
        Me.InitialCustomerBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialCustomerBox.Location = New System.Drawing.Point(111, 22)
        Me.InitialCustomerBox.MaxLength = 6
        Me.InitialCustomerBox.Name = "ClienteInicial"
        Me.InitialCustomerBox.Size = New System.Drawing.Size(73, 22)
        Me.InitialCustomerBox.TabIndex = 0
        '
        'SearchCustomerButton
        '
        Me.SearchCustomerButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchCustomerButton.CausesValidation = False
        Me.SearchCustomerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchCustomerButton.Location = New System.Drawing.Point(190, 22)
        Me.SearchCustomerButton.Name = "BuscarCliente1"
        Me.SearchCustomerButton.Size = New System.Drawing.Size(45, 22)
        Me.SearchCustomerButton.TabIndex = 82
        Me.SearchCustomerButton.TabStop = False
        Me.SearchCustomerButton.Text = ". . ."
        Me.SearchCustomerButton.UseVisualStyleBackColor = True
        '
        'CustomerDescriptionLabel
        '
        Me.CustomerDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerDescriptionLabel.Location = New System.Drawing.Point(241, 22)
        Me.CustomerDescriptionLabel.Name = "DescCliente1"
        Me.CustomerDescriptionLabel.Size = New System.Drawing.Size(462, 22)
        Me.CustomerDescriptionLabel.TabIndex = 81
        Me.CustomerDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CustomerDescriptionLabel.Value = Nothing
        Me.CustomerDescriptionLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'CustomerCodeLabel
        '
        Me.CustomerCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCodeLabel.Location = New System.Drawing.Point(9, 22)
        Me.CustomerCodeLabel.Name = "Label7"
        Me.CustomerCodeLabel.Size = New System.Drawing.Size(96, 22)
        Me.CustomerCodeLabel.TabIndex = 80
        Me.CustomerCodeLabel.Text = "Código Cliente"
        Me.CustomerCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchDate2Button
        '
        Me.SearchDate2Button.BackColor = System.Drawing.Color.Transparent
        Me.SearchDate2Button.CausesValidation = False
        Me.SearchDate2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDate2Button.Location = New System.Drawing.Point(938, 51)
        Me.SearchDate2Button.Name = "BuscarFecha2"
        Me.SearchDate2Button.Size = New System.Drawing.Size(45, 22)
        Me.SearchDate2Button.TabIndex = 64
        Me.SearchDate2Button.TabStop = False
        Me.SearchDate2Button.Text = ". . ."
        Me.SearchDate2Button.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(719, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 22)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Fecha Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchDate1Button
        '
        Me.SearchDate1Button.BackColor = System.Drawing.Color.Transparent
        Me.SearchDate1Button.CausesValidation = False
        Me.SearchDate1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDate1Button.Location = New System.Drawing.Point(938, 22)
        Me.SearchDate1Button.Name = "BuscarFecha1"
        Me.SearchDate1Button.Size = New System.Drawing.Size(45, 22)
        Me.SearchDate1Button.TabIndex = 61
        Me.SearchDate1Button.TabStop = False
        Me.SearchDate1Button.Text = ". . ."
        Me.SearchDate1Button.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(719, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 22)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Fecha Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchSeries2Button
        '
        Me.SearchSeries2Button.BackColor = System.Drawing.Color.Transparent
        Me.SearchSeries2Button.CausesValidation = False
        Me.SearchSeries2Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchSeries2Button.Location = New System.Drawing.Point(190, 84)
        Me.SearchSeries2Button.Name = "BuscarSerie2"
        Me.SearchSeries2Button.Size = New System.Drawing.Size(45, 22)
        Me.SearchSeries2Button.TabIndex = 58
        Me.SearchSeries2Button.TabStop = False
        Me.SearchSeries2Button.Text = ". . ."
        Me.SearchSeries2Button.UseVisualStyleBackColor = True
        '
        'FinalSeriesDescriptionLabel
        '
        Me.FinalSeriesDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalSeriesDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalSeriesDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalSeriesDescriptionLabel.Location = New System.Drawing.Point(241, 84)
        Me.FinalSeriesDescriptionLabel.Name = "DescSerie2"
        Me.FinalSeriesDescriptionLabel.Size = New System.Drawing.Size(462, 22)
        Me.FinalSeriesDescriptionLabel.TabIndex = 57
        Me.FinalSeriesDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalSeriesDescriptionLabel.Value = Nothing
        Me.FinalSeriesDescriptionLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 22)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Serie Final"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchSeries1Button
        '
        Me.SearchSeries1Button.BackColor = System.Drawing.Color.Transparent
        Me.SearchSeries1Button.CausesValidation = False
        Me.SearchSeries1Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchSeries1Button.Location = New System.Drawing.Point(190, 52)
        Me.SearchSeries1Button.Name = "BuscarSerie1"
        Me.SearchSeries1Button.Size = New System.Drawing.Size(45, 22)
        Me.SearchSeries1Button.TabIndex = 55
        Me.SearchSeries1Button.TabStop = False
        Me.SearchSeries1Button.Text = ". . ."
        Me.SearchSeries1Button.UseVisualStyleBackColor = True
        '
        'InitialSeriesDescriptionLabel
        '
        Me.InitialSeriesDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialSeriesDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialSeriesDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialSeriesDescriptionLabel.Location = New System.Drawing.Point(241, 52)
        Me.InitialSeriesDescriptionLabel.Name = "DescSerie1"
        Me.InitialSeriesDescriptionLabel.Size = New System.Drawing.Size(462, 22)
        Me.InitialSeriesDescriptionLabel.TabIndex = 54
        Me.InitialSeriesDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitialSeriesDescriptionLabel.Value = Nothing
        Me.InitialSeriesDescriptionLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialSeriesLabel
        '
        Me.InitialSeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialSeriesLabel.Location = New System.Drawing.Point(9, 52)
        Me.InitialSeriesLabel.Name = "Label6"
        Me.InitialSeriesLabel.Size = New System.Drawing.Size(96, 22)
        Me.InitialSeriesLabel.TabIndex = 53
        Me.InitialSeriesLabel.Text = "Serie Inicial"
        Me.InitialSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CreateNotesFromInvoicesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 704)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormCreacionAlbaGesDesdeFacturas"
        Me.ShowInTaskbar = False
        Me.Text = "CREACIÓN DE ALBARANES"
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AllNotesDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesDateSeriesOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SingleNoteGroupBox.ResumeLayout(False)
        Me.SingleNoteGroupBox.PerformLayout()
        CType(Me.SingleNoteDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonsPanel.ResumeLayout(False)
        CType(Me.FinalDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalSeriesBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialSeriesBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialCustomerBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NotesDateSeriesOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CreateNotesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SingleNoteDate As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FinalDate As CapaUtil.TellaNoEditorFecha
    Friend WithEvents InitialDate As CapaUtil.TellaNoEditorFecha
    Friend WithEvents SearchInvoicesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalSeriesBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InitialSeriesBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InitialCustomerBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SearchDate3Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchCustomerButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CustomerDescriptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents CustomerCodeLabel As System.Windows.Forms.Label
    Friend WithEvents SearchDate2Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SearchDate1Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SearchSeries2Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalSeriesDescriptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SearchSeries1Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialSeriesDescriptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialSeriesLabel As System.Windows.Forms.Label
    Friend WithEvents InvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicesDataSet As CapaDatos_Gestion.DsFacturasGestion
    Friend WithEvents InvoicesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SingleNoteSeriesDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents SingleNoteSeriesDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SingleNoteCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NegativeUnitsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AllNotesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SearchDate4Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents AllNotesDate As CapaUtil.TellaNoEditorFecha
    Friend WithEvents NotesSeriesLabel As System.Windows.Forms.Label
    Friend WithEvents SearchSeries3Button As CapaUtil.TellaNoBotonClick
    Friend WithEvents AllNotesSeriesDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AllNotesSeriesDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SingleNoteGroupBox As System.Windows.Forms.GroupBox
End Class
