<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerAccountForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVenta_Cabecera", -1)
        Dim Serie As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim Num_Factura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim Fecha_Factura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim Codigo_Cliente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim Forma_Pago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim Porcen_Iva1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva1")
        Dim Porcen_Rec1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec1")
        Dim Base1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base1")
        Dim Impor_Iva1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva1")
        Dim Impor_Rec1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec1")
        Dim Porcen_Iva2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva2")
        Dim Porcen_Rec2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec2")
        Dim Base2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base2")
        Dim Impor_Iva2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva2")
        Dim Impor_Rec2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec2")
        Dim Porcen_Iva3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva3")
        Dim Porcen_Rec3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec3")
        Dim Base3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base3")
        Dim Impor_Iva3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva3")
        Dim Impor_Rec3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec3")
        Dim Porcen_Iva4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva4")
        Dim Porcen_Rec4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec4")
        Dim Base4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base4")
        Dim Impor_Iva4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva4")
        Dim Impor_Rec4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec4")
        Dim Porcen_Iva5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva5")
        Dim Porcen_Rec5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec5")
        Dim Base5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base5")
        Dim Impor_Iva5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva5")
        Dim Impor_Rec5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec5")
        Dim Total_Bases As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Bases")
        Dim Total_Base_Antes_Dto As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Base_Antes_Dto")
        Dim Total_Ivas As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ivas")
        Dim Total_Rec As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Rec")
        Dim Total_Factura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Factura")
        Dim Nombre_Fiscal As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Fiscal")
        Dim Nombre_Comercial As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Comercial")
        Dim Direccion1_Cliente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Cliente")
        Dim Direccion2_Cliente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Cliente")
        Dim CP_Cliente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim Poblacion_Cliente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim Provincia_Cliente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Cliente")
        Dim Direccion1_Envio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Envio")
        Dim Direccion2_Envio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Envio")
        Dim CP_Envio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Envio")
        Dim Poblacion_Envio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Envio")
        Dim Provincia_Envio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Envio")
        Dim EMail_Envio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Envio")
        Dim Total_Punto_Verde As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Punto_Verde")
        Dim Porcen_Dto As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Dto")
        Dim Importe_Dto As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Dto")
        Dim Porcen_Reten_Fiscal As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Reten_Fiscal")
        Dim Base_Reten_Fiscal As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_Reten_Fiscal")
        Dim Importe_Reten_Fiscal As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Reten_Fiscal")
        Dim Porcen_Reten_Comercial As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Reten_Comercial")
        Dim Base_Reten_Comercial As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_Reten_Comercial")
        Dim Importe_Reten_Comercial As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Reten_Comercial")
        Dim Total_A_Liquidar As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_A_Liquidar")
        Dim Inicio_Cta_IBAN As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicio_Cta_IBAN")
        Dim Cuenta_Corriente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Corriente")
        Dim Cobros_Total_Pagado As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobros_Total_Pagado")
        Dim Cobros_Total_Pendiente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobros_Total_Pendiente")
        Dim Tipo_Remesa As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Remesa")
        Dim Porcen_Dto_ProntoPago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Dto_ProntoPago")
        Dim Importe_Dto_ProntoPago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Dto_ProntoPago")
        Dim Porcen_Financiacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Financiacion")
        Dim Importe_Financiacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Financiacion")
        Dim Base_Dto_ProntoPago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_Dto_ProntoPago")
        Dim Base_Financiacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base_Financiacion")
        Dim Nif_Cliente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nif_Cliente")
        Dim Enviado_Comunicaciones As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_Comunicaciones")
        Dim Recibido_Comunicaciones As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibido_Comunicaciones")
        Dim Es_FraRectificada As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_FraRectificada")
        Dim Fra_Rectidicada_Serie As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectidicada_Serie")
        Dim Fra_Rectificada_NumFactura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_NumFactura")
        Dim Fra_Rectificada_Fecha As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Fecha")
        Dim Fra_Rectificada_Importe As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Importe")
        Dim Fra_Rectificada_Concepto1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto1")
        Dim Fra_Rectificada_Concepto2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto2")
        Dim Fra_Rectificada_Concepto3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto3")
        Dim Delegacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delegacion")
        Dim Nombre_Delegacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Delegacion")
        Dim Direccion1_Delegacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Delegacion")
        Dim Direccion2_Delegacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Delegacion")
        Dim CP_Delegacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Delegacion")
        Dim Poblacion_Delegacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Delegacion")
        Dim Provincia_Delegacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Delegacion")
        Dim EMail_Delegacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Delegacion")
        Dim Telefono1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim Telefono2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim TelefonoMovil As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil")
        Dim Fax As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim E_Mail As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim Telefono1_Delegacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Delegacion")
        Dim Telefono2_Delegacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Delegacion")
        Dim TelefonoMovil_Delegacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil_Delegacion")
        Dim Fax_Delegacion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Delegacion")
        Dim Telefono1_Envio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Envio")
        Dim Telefono2_Envio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Envio")
        Dim TelefonoMovil_Envio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil_Envio")
        Dim Fax_Envio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Envio")
        Dim FK_FacturasVenta_Lineas_FacturasVenta_Cabecera As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera")
        Dim FK_FacturasVenta_Vto_FacturasVenta_Cabecera As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_FacturasVenta_Vto_FacturasVenta_Cabecera")
        Dim SummarySettings1 As Infragistics.Win.UltraWinGrid.SummarySettings = New Infragistics.Win.UltraWinGrid.SummarySettings("", Infragistics.Win.UltraWinGrid.SummaryType.Sum, Nothing, "Total_A_Liquidar", 57, True, "FacturasVenta_Cabecera", 0, Infragistics.Win.UltraWinGrid.SummaryPosition.Default, Nothing, -1, False)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SummarySettings2 As Infragistics.Win.UltraWinGrid.SummarySettings = New Infragistics.Win.UltraWinGrid.SummarySettings("", Infragistics.Win.UltraWinGrid.SummaryType.Sum, Nothing, "Cobros_Total_Pagado", 60, True, "FacturasVenta_Cabecera", 0, Infragistics.Win.UltraWinGrid.SummaryPosition.Right, Nothing, -1, False)
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SummarySettings3 As Infragistics.Win.UltraWinGrid.SummarySettings = New Infragistics.Win.UltraWinGrid.SummarySettings("", Infragistics.Win.UltraWinGrid.SummaryType.Sum, Nothing, "Cobros_Total_Pendiente", 61, True, "FacturasVenta_Cabecera", 0, Infragistics.Win.UltraWinGrid.SummaryPosition.Left, Nothing, -1, False)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Band2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera", 0)
        Dim Serie1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim Num_Factura1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim Linea As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Serie_Albaran As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim Num_Albaran As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim Fecha_Albaran As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim Total_Bases1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Bases")
        Dim Total_Ivas1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ivas")
        Dim Total_Recargos As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Recargos")
        Dim Total_Punto_Verde1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Punto_Verde")
        Dim Total As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim Base11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base1")
        Dim Base21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base2")
        Dim Base31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base3")
        Dim Base41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base4")
        Dim Base51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base5")
        Dim Porcen_Iva11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva1")
        Dim Porcen_Iva21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva2")
        Dim Porcen_Iva31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva3")
        Dim Porcen_Iva41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva4")
        Dim Porcen_Iva51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva5")
        Dim Impor_Iva11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva1")
        Dim Impor_Iva21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva2")
        Dim Impor_Iva31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva3")
        Dim Impor_Iva41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva4")
        Dim Impor_Iva51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva5")
        Dim Porcen_Rec11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec1")
        Dim Porcen_Rec21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec2")
        Dim Porcen_Rec31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec3")
        Dim Porcen_Rec41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec4")
        Dim Porcen_Rec51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec5")
        Dim Impor_Rec11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec1")
        Dim Impor_Rec21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec2")
        Dim Impor_Rec31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec3")
        Dim Impor_Rec41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec4")
        Dim Impor_Rec51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec5")
        Dim Total_11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_1")
        Dim Total_21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_2")
        Dim Total_31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_3")
        Dim Total_41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_4")
        Dim Total_51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_5")
        Dim Referencia_Albaran As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia_Albaran")
        Dim FacturasVenta_Lineas_FacturasVentaLineasDetalle1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacturasVenta_Lineas_FacturasVentaLineasDetalle")
        Dim FacturasVenta_Lineas_VistaLineasFactura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacturasVenta_Lineas_VistaLineasFactura")
        Dim Band3_FacturasVentaLineasDetalle As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVenta_Lineas_FacturasVentaLineasDetalle", 1)
        Dim Serie_Factura1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Factura")
        Dim Num_Factura2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim Fecha_Factura1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim Codigo_Cliente1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim Serie2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim Num_Albaran1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim Linea1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Almacen As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim Nombre_Almacen As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Almacen")
        Dim Articulo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim Descripcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Unidades As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Num_Lote As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Lote")
        Dim Precio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim Dto1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim Dto2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim Punto_Verde As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde")
        Dim Total1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim Porcen_Iva As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim Nombre_Representante As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Representante")
        Dim Representante As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim Iva As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim Porcen_Recargo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Recargo")
        Dim Importe_Punto_Verde As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Punto_Verde")
        Dim Porcen_Punto_Verde As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Punto_Verde")
        Dim Observaciones_Factur As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones_Factur")
        Dim FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux")
        Dim FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux")
        Dim Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux", 2)
        Dim Serie3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim Num_Albaran2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim Linea2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim StrTyCConcatenado As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StrTyCConcatenado")
        Dim StrTyCAgrupado As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StrTyCAgrupado")
        Dim Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux", 2)
        Dim Serie4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim Num_Albaran3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim Linea3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim StrNumerosDeSerie As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StrNumerosDeSerie")
        Dim Band6_VistaLineasFactura As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FacturasVenta_Lineas_VistaLineasFactura", 1)
        Dim Serie_Albaran1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Albaran")
        Dim Num_Albaran4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim Fecha_Albaran1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim Articulo1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim Descripcion1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Unidades1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Precio1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim Dto11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim Dto21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim Total2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim PosicionVisual As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim Linea4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim VistaLineasFactura_VistaSubLineasFactura As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VistaLineasFactura_VistaSubLineasFactura")
        Dim Band11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VistaLineasFactura_VistaSubLineasFactura", 5)
        Dim N_Serie As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim Serie5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim Num_Albaran5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim Linea5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Band9_Vto As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_FacturasVenta_Vto_FacturasVenta_Cabecera", 0)
        Dim Serie6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim Num_Factura3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim Linea6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Fecha As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Importe As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Recibo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo")
        Dim Medio_De_Cobro As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Medio_De_Cobro")
        Dim Desc_MedioCobro As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_MedioCobro")
        Dim Num_Remesa As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Remesa")
        Dim Pagado As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagado")
        Dim Codigo_Cliente2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim Fecha_Pago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pago")
        Dim Devolucion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Devolucion")
        Dim Comentario_Devolucion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_Devolucion")
        Dim Cobro_Desde_Tpv As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobro_Desde_Tpv")
        Dim Forma_Pago1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim Desc_Forma_Pago As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Forma_Pago")
        Dim Terminal As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim Recibo_Impreso As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo_Impreso")
        Dim Cuenta_Bancaria As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Bancaria")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TotalPendingCaption = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TotalPendingValue = New CapaUtil.TellaNoLabelFormat
        Me.TotalPaidValue = New CapaUtil.TellaNoLabelFormat
        Me.TotalInvoicedValue = New CapaUtil.TellaNoLabelFormat
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha
        Me.StartDateLabel = New System.Windows.Forms.Label
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha
        Me.Grid = New CapaUtil.TellaNoGrid
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceDataSet = New CapaDatos_Gestion.DsFacturasGestion
        Me.CustomerCodeEditor = New CapaUtil.TellaNoEditorNumerico
        Me.CustomerCodeLabel = New System.Windows.Forms.Label
        Me.SearchCustomerButton = New CapaUtil.TellaNoBotonClick
        Me.CustomerNameLabel = New System.Windows.Forms.Label
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DetailedPrintButton = New CapaUtil.TellaNoBotonSinFoco
        Me.GeneralPrintButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ReadButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.DetailedPrintButton)
        Me.PanelPie.Controls.Add(Me.GeneralPrintButton)
        Me.PanelPie.Controls.Add(Me.ReadButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 634)
        Me.PanelPie.Size = New System.Drawing.Size(913, 56)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(913, 690)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.EndDateEditor)
        Me.Panel1.Controls.Add(Me.StartDateLabel)
        Me.Panel1.Controls.Add(Me.StartDateEditor)
        Me.Panel1.Controls.Add(Me.Grid)
        Me.Panel1.Controls.Add(Me.CustomerCodeEditor)
        Me.Panel1.Controls.Add(Me.CustomerCodeLabel)
        Me.Panel1.Controls.Add(Me.SearchCustomerButton)
        Me.Panel1.Controls.Add(Me.CustomerNameLabel)
        Me.Panel1.Location = New System.Drawing.Point(6, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 621)
        Me.Panel1.TabIndex = 23
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TotalPendingCaption)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.TotalPendingValue)
        Me.Panel2.Controls.Add(Me.TotalPaidValue)
        Me.Panel2.Controls.Add(Me.TotalInvoicedValue)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(8, 82)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(883, 51)
        Me.Panel2.TabIndex = 88
        '
        'TotalPendingCaption
        '
        Me.TotalPendingCaption.AutoSize = True
        Me.TotalPendingCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPendingCaption.Location = New System.Drawing.Point(595, 6)
        Me.TotalPendingCaption.Name = "Label6"
        Me.TotalPendingCaption.Size = New System.Drawing.Size(87, 15)
        Me.TotalPendingCaption.TabIndex = 93
        Me.TotalPendingCaption.Text = "Tot. Pendiente"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(477, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 15)
        Me.Label5.TabIndex = 92
        Me.Label5.Text = "Tot. Cobrado"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(354, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 15)
        Me.Label4.TabIndex = 91
        Me.Label4.Text = "Tot. Facturas"
        '
        'TotalPendingValue
        '
        Me.TotalPendingValue.BackColor = System.Drawing.Color.White
        Me.TotalPendingValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPendingValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPendingValue.ForeColor = System.Drawing.Color.Maroon
        Me.TotalPendingValue.Location = New System.Drawing.Point(578, 22)
        Me.TotalPendingValue.Name = "TotalPendiente"
        Me.TotalPendingValue.Size = New System.Drawing.Size(120, 21)
        Me.TotalPendingValue.TabIndex = 90
        Me.TotalPendingValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalPendingValue.Value = Nothing
        Me.TotalPendingValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalPendingValue.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalPendingValue.VerMoneda = True
        '
        'TotalPaidValue
        '
        Me.TotalPaidValue.BackColor = System.Drawing.Color.White
        Me.TotalPaidValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPaidValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPaidValue.Location = New System.Drawing.Point(456, 22)
        Me.TotalPaidValue.Name = "TotalCobrado"
        Me.TotalPaidValue.Size = New System.Drawing.Size(120, 21)
        Me.TotalPaidValue.TabIndex = 89
        Me.TotalPaidValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalPaidValue.Value = Nothing
        Me.TotalPaidValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalPaidValue.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalPaidValue.VerMoneda = True
        '
        'TotalInvoicedValue
        '
        Me.TotalInvoicedValue.BackColor = System.Drawing.Color.White
        Me.TotalInvoicedValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalInvoicedValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalInvoicedValue.Location = New System.Drawing.Point(334, 22)
        Me.TotalInvoicedValue.Name = "TotalFacturado"
        Me.TotalInvoicedValue.Size = New System.Drawing.Size(120, 21)
        Me.TotalInvoicedValue.TabIndex = 88
        Me.TotalInvoicedValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalInvoicedValue.Value = Nothing
        Me.TotalInvoicedValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalInvoicedValue.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalInvoicedValue.VerMoneda = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(182, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 15)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Saldo Anterior ......"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(693, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "Fecha Final"
        '
        'EndDateEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance1
        Me.EndDateEditor.DataFilter = ZFiltroGridFecha1
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EndDateEditor.Location = New System.Drawing.Point(787, 49)
        Me.EndDateEditor.Name = "FechaFinal"
        Me.EndDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.EndDateEditor.TabIndex = 85
        '
        'StartDateLabel
        '
        Me.StartDateLabel.AutoSize = True
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(693, 16)
        Me.StartDateLabel.Name = "Label7"
        Me.StartDateLabel.Size = New System.Drawing.Size(77, 15)
        Me.StartDateLabel.TabIndex = 86
        Me.StartDateLabel.Text = "Fecha Inicial"
        '
        'StartDateEditor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance2
        Me.StartDateEditor.DataFilter = ZFiltroGridFecha2
        Me.StartDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StartDateEditor.Location = New System.Drawing.Point(787, 12)
        Me.StartDateEditor.Name = "FechaInicial"
        Me.StartDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.StartDateEditor.TabIndex = 84
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = True
        Me.Grid.BloquearEdicion = True
        Me.Grid.DataSource = Me.InvoiceBindingSource
        Serie.Header.VisiblePosition = 0
        Num_Factura.Header.VisiblePosition = 1
        Fecha_Factura.Header.VisiblePosition = 2
        Codigo_Cliente.Header.VisiblePosition = 3
        Forma_Pago.Header.VisiblePosition = 4
        Porcen_Iva1.Header.VisiblePosition = 5
        Porcen_Rec1.Header.VisiblePosition = 6
        Base1.Header.VisiblePosition = 7
        Impor_Iva1.Header.VisiblePosition = 8
        Impor_Rec1.Header.VisiblePosition = 9
        Porcen_Iva2.Header.VisiblePosition = 10
        Porcen_Rec2.Header.VisiblePosition = 11
        Base2.Header.VisiblePosition = 12
        Impor_Iva2.Header.VisiblePosition = 13
        Impor_Rec2.Header.VisiblePosition = 14
        Porcen_Iva3.Header.VisiblePosition = 15
        Porcen_Rec3.Header.VisiblePosition = 16
        Base3.Header.VisiblePosition = 17
        Impor_Iva3.Header.VisiblePosition = 18
        Impor_Rec3.Header.VisiblePosition = 19
        Porcen_Iva4.Header.VisiblePosition = 20
        Porcen_Rec4.Header.VisiblePosition = 21
        Base4.Header.VisiblePosition = 22
        Impor_Iva4.Header.VisiblePosition = 23
        Impor_Rec4.Header.VisiblePosition = 24
        Porcen_Iva5.Header.VisiblePosition = 25
        Porcen_Rec5.Header.VisiblePosition = 26
        Base5.Header.VisiblePosition = 27
        Impor_Iva5.Header.VisiblePosition = 28
        Impor_Rec5.Header.VisiblePosition = 29
        Total_Bases.Header.VisiblePosition = 30
        Total_Base_Antes_Dto.Header.VisiblePosition = 31
        Total_Ivas.Header.VisiblePosition = 32
        Total_Rec.Header.VisiblePosition = 33
        Total_Factura.Header.VisiblePosition = 34
        Nombre_Fiscal.Header.VisiblePosition = 35
        Nombre_Comercial.Header.VisiblePosition = 36
        Direccion1_Cliente.Header.VisiblePosition = 37
        Direccion2_Cliente.Header.VisiblePosition = 38
        CP_Cliente.Header.VisiblePosition = 39
        Poblacion_Cliente.Header.VisiblePosition = 40
        Provincia_Cliente.Header.VisiblePosition = 41
        Direccion1_Envio.Header.VisiblePosition = 42
        Direccion2_Envio.Header.VisiblePosition = 43
        CP_Envio.Header.VisiblePosition = 44
        Poblacion_Envio.Header.VisiblePosition = 45
        Provincia_Envio.Header.VisiblePosition = 46
        EMail_Envio.Header.VisiblePosition = 47
        Total_Punto_Verde.Header.VisiblePosition = 48
        Porcen_Dto.Header.VisiblePosition = 49
        Importe_Dto.Header.VisiblePosition = 50
        Porcen_Reten_Fiscal.Header.VisiblePosition = 51
        Base_Reten_Fiscal.Header.VisiblePosition = 52
        Importe_Reten_Fiscal.Header.VisiblePosition = 53
        Porcen_Reten_Comercial.Header.VisiblePosition = 54
        Base_Reten_Comercial.Header.VisiblePosition = 55
        Importe_Reten_Comercial.Header.VisiblePosition = 56
        Total_A_Liquidar.Header.VisiblePosition = 57
        Inicio_Cta_IBAN.Header.VisiblePosition = 58
        Cuenta_Corriente.Header.VisiblePosition = 59
        Cobros_Total_Pagado.Header.VisiblePosition = 60
        Cobros_Total_Pendiente.Header.VisiblePosition = 61
        Tipo_Remesa.Header.VisiblePosition = 62
        Porcen_Dto_ProntoPago.Header.VisiblePosition = 63
        Importe_Dto_ProntoPago.Header.VisiblePosition = 64
        Porcen_Financiacion.Header.VisiblePosition = 65
        Importe_Financiacion.Header.VisiblePosition = 66
        Base_Dto_ProntoPago.Header.VisiblePosition = 67
        Base_Financiacion.Header.VisiblePosition = 68
        Nif_Cliente.Header.VisiblePosition = 69
        Enviado_Comunicaciones.Header.VisiblePosition = 71
        Recibido_Comunicaciones.Header.VisiblePosition = 74
        Es_FraRectificada.Header.VisiblePosition = 72
        Fra_Rectidicada_Serie.Header.VisiblePosition = 75
        Fra_Rectificada_NumFactura.Header.VisiblePosition = 76
        Fra_Rectificada_Fecha.Header.VisiblePosition = 77
        Fra_Rectificada_Importe.Header.VisiblePosition = 78
        Fra_Rectificada_Concepto1.Header.VisiblePosition = 79
        Fra_Rectificada_Concepto2.Header.VisiblePosition = 80
        Fra_Rectificada_Concepto3.Header.VisiblePosition = 81
        Delegacion.Header.VisiblePosition = 82
        Nombre_Delegacion.Header.VisiblePosition = 83
        Direccion1_Delegacion.Header.VisiblePosition = 84
        Direccion2_Delegacion.Header.VisiblePosition = 85
        CP_Delegacion.Header.VisiblePosition = 86
        Poblacion_Delegacion.Header.VisiblePosition = 87
        Provincia_Delegacion.Header.VisiblePosition = 88
        EMail_Delegacion.Header.VisiblePosition = 90
        Telefono1.Header.VisiblePosition = 89
        Telefono2.Header.VisiblePosition = 91
        TelefonoMovil.Header.VisiblePosition = 92
        Fax.Header.VisiblePosition = 93
        E_Mail.Header.VisiblePosition = 94
        Telefono1_Delegacion.Header.VisiblePosition = 95
        Telefono2_Delegacion.Header.VisiblePosition = 96
        TelefonoMovil_Delegacion.Header.VisiblePosition = 97
        Fax_Delegacion.Header.VisiblePosition = 98
        Telefono1_Envio.Header.VisiblePosition = 99
        Telefono2_Envio.Header.VisiblePosition = 100
        TelefonoMovil_Envio.Header.VisiblePosition = 101
        Fax_Envio.Header.VisiblePosition = 102
        FK_FacturasVenta_Lineas_FacturasVenta_Cabecera.Header.VisiblePosition = 70
        FK_FacturasVenta_Vto_FacturasVenta_Cabecera.Header.VisiblePosition = 73
        Band0.Columns.AddRange(New Object() {Serie, Num_Factura, Fecha_Factura, Codigo_Cliente, Forma_Pago, Porcen_Iva1, Porcen_Rec1, Base1, Impor_Iva1, Impor_Rec1, Porcen_Iva2, Porcen_Rec2, Base2, Impor_Iva2, Impor_Rec2, Porcen_Iva3, Porcen_Rec3, Base3, Impor_Iva3, Impor_Rec3, Porcen_Iva4, Porcen_Rec4, Base4, Impor_Iva4, Impor_Rec4, Porcen_Iva5, Porcen_Rec5, Base5, Impor_Iva5, Impor_Rec5, Total_Bases, Total_Base_Antes_Dto, Total_Ivas, Total_Rec, Total_Factura, Nombre_Fiscal, Nombre_Comercial, Direccion1_Cliente, Direccion2_Cliente, CP_Cliente, Poblacion_Cliente, Provincia_Cliente, Direccion1_Envio, Direccion2_Envio, CP_Envio, Poblacion_Envio, Provincia_Envio, EMail_Envio, Total_Punto_Verde, Porcen_Dto, Importe_Dto, Porcen_Reten_Fiscal, Base_Reten_Fiscal, Importe_Reten_Fiscal, Porcen_Reten_Comercial, Base_Reten_Comercial, Importe_Reten_Comercial, Total_A_Liquidar, Inicio_Cta_IBAN, Cuenta_Corriente, Cobros_Total_Pagado, Cobros_Total_Pendiente, Tipo_Remesa, Porcen_Dto_ProntoPago, Importe_Dto_ProntoPago, Porcen_Financiacion, Importe_Financiacion, Base_Dto_ProntoPago, Base_Financiacion, Nif_Cliente, Enviado_Comunicaciones, Recibido_Comunicaciones, Es_FraRectificada, Fra_Rectidicada_Serie, Fra_Rectificada_NumFactura, Fra_Rectificada_Fecha, Fra_Rectificada_Importe, Fra_Rectificada_Concepto1, Fra_Rectificada_Concepto2, Fra_Rectificada_Concepto3, Delegacion, Nombre_Delegacion, Direccion1_Delegacion, Direccion2_Delegacion, CP_Delegacion, Poblacion_Delegacion, Provincia_Delegacion, EMail_Delegacion, Telefono1, Telefono2, TelefonoMovil, Fax, E_Mail, Telefono1_Delegacion, Telefono2_Delegacion, TelefonoMovil_Delegacion, Fax_Delegacion, Telefono1_Envio, Telefono2_Envio, TelefonoMovil_Envio, Fax_Envio, FK_FacturasVenta_Lineas_FacturasVenta_Cabecera, FK_FacturasVenta_Vto_FacturasVenta_Cabecera})
        Band0.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Band0.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Band0.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Band0.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Band0.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        Band0.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        Band0.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Band0.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Band0.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band0.Override.AllowRowLayoutCellSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band0.Override.AllowRowLayoutColMoving = Infragistics.Win.Layout.GridBagLayoutAllowMoving.None
        Band0.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band0.Override.AllowRowLayoutLabelSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band0.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Band0.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance23.FontData.BoldAsString = "True"
        Appearance23.FontData.Name = "Arial"
        Appearance23.FontData.SizeInPoints = 9.0!
        SummarySettings1.Appearance = Appearance23
        SummarySettings1.DisplayFormat = "Total Facturas {0:0.00}"
        SummarySettings1.GroupBySummaryValueAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance25.FontData.BoldAsString = "True"
        Appearance25.FontData.Name = "Arial"
        Appearance25.FontData.SizeInPoints = 9.0!
        SummarySettings2.Appearance = Appearance25
        SummarySettings2.DisplayFormat = "Total Cobrado {0:0.00}"
        SummarySettings2.GroupBySummaryValueAppearance = Appearance26
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.ForeColor = System.Drawing.Color.Black
        SummarySettings3.Appearance = Appearance3
        SummarySettings3.DisplayFormat = "Total Pendiente {0:0.00}"
        SummarySettings3.GroupBySummaryValueAppearance = Appearance4
        Band0.Summaries.AddRange(New Infragistics.Win.UltraWinGrid.SummarySettings() {SummarySettings1, SummarySettings2, SummarySettings3})
        Band0.SummaryFooterCaption = "TOTALES ..."
        Band0.UseRowLayout = True
        Serie1.Header.VisiblePosition = 0
        Num_Factura1.Header.VisiblePosition = 1
        Linea.Header.VisiblePosition = 2
        Serie_Albaran.Header.VisiblePosition = 3
        Num_Albaran.Header.VisiblePosition = 4
        Fecha_Albaran.Header.VisiblePosition = 5
        Total_Bases1.Header.VisiblePosition = 6
        Total_Ivas1.Header.VisiblePosition = 7
        Total_Recargos.Header.VisiblePosition = 8
        Total_Punto_Verde1.Header.VisiblePosition = 9
        Total.Header.VisiblePosition = 10
        Base11.Header.VisiblePosition = 11
        Base21.Header.VisiblePosition = 12
        Base31.Header.VisiblePosition = 13
        Base41.Header.VisiblePosition = 14
        Base51.Header.VisiblePosition = 15
        Porcen_Iva11.Header.VisiblePosition = 16
        Porcen_Iva21.Header.VisiblePosition = 17
        Porcen_Iva31.Header.VisiblePosition = 18
        Porcen_Iva41.Header.VisiblePosition = 19
        Porcen_Iva51.Header.VisiblePosition = 20
        Impor_Iva11.Header.VisiblePosition = 21
        Impor_Iva21.Header.VisiblePosition = 22
        Impor_Iva31.Header.VisiblePosition = 23
        Impor_Iva41.Header.VisiblePosition = 24
        Impor_Iva51.Header.VisiblePosition = 25
        Porcen_Rec11.Header.VisiblePosition = 26
        Porcen_Rec21.Header.VisiblePosition = 27
        Porcen_Rec31.Header.VisiblePosition = 28
        Porcen_Rec41.Header.VisiblePosition = 29
        Porcen_Rec51.Header.VisiblePosition = 30
        Impor_Rec11.Header.VisiblePosition = 31
        Impor_Rec21.Header.VisiblePosition = 32
        Impor_Rec31.Header.VisiblePosition = 33
        Impor_Rec41.Header.VisiblePosition = 34
        Impor_Rec51.Header.VisiblePosition = 35
        Total_11.Header.VisiblePosition = 36
        Total_21.Header.VisiblePosition = 37
        Total_31.Header.VisiblePosition = 38
        Total_41.Header.VisiblePosition = 39
        Total_51.Header.VisiblePosition = 40
        Referencia_Albaran.Header.VisiblePosition = 41
        FacturasVenta_Lineas_FacturasVentaLineasDetalle1.Header.VisiblePosition = 42
        FacturasVenta_Lineas_VistaLineasFactura.Header.VisiblePosition = 43
        Band2.Columns.AddRange(New Object() {Serie1, Num_Factura1, Linea, Serie_Albaran, Num_Albaran, Fecha_Albaran, Total_Bases1, Total_Ivas1, Total_Recargos, Total_Punto_Verde1, Total, Base11, Base21, Base31, Base41, Base51, Porcen_Iva11, Porcen_Iva21, Porcen_Iva31, Porcen_Iva41, Porcen_Iva51, Impor_Iva11, Impor_Iva21, Impor_Iva31, Impor_Iva41, Impor_Iva51, Porcen_Rec11, Porcen_Rec21, Porcen_Rec31, Porcen_Rec41, Porcen_Rec51, Impor_Rec11, Impor_Rec21, Impor_Rec31, Impor_Rec41, Impor_Rec51, Total_11, Total_21, Total_31, Total_41, Total_51, Referencia_Albaran, FacturasVenta_Lineas_FacturasVentaLineasDetalle1, FacturasVenta_Lineas_VistaLineasFactura})
        Band2.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Band2.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Band2.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Band2.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Band2.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        Band2.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        Band2.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Band2.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Band2.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band2.Override.AllowRowLayoutCellSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band2.Override.AllowRowLayoutColMoving = Infragistics.Win.Layout.GridBagLayoutAllowMoving.None
        Band2.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band2.Override.AllowRowLayoutLabelSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band2.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Band2.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Serie_Factura1.Header.VisiblePosition = 0
        Num_Factura2.Header.VisiblePosition = 1
        Fecha_Factura1.Header.VisiblePosition = 2
        Codigo_Cliente1.Header.VisiblePosition = 3
        Serie2.Header.VisiblePosition = 4
        Num_Albaran1.Header.VisiblePosition = 5
        Linea1.Header.VisiblePosition = 6
        Almacen.Header.VisiblePosition = 7
        Nombre_Almacen.Header.VisiblePosition = 8
        Articulo.Header.VisiblePosition = 9
        Descripcion.Header.VisiblePosition = 10
        Unidades.Header.VisiblePosition = 11
        Num_Lote.Header.VisiblePosition = 12
        Precio.Header.VisiblePosition = 13
        Dto1.Header.VisiblePosition = 14
        Dto2.Header.VisiblePosition = 15
        Punto_Verde.Header.VisiblePosition = 16
        Total1.Header.VisiblePosition = 17
        Porcen_Iva.Header.VisiblePosition = 18
        Nombre_Representante.Header.VisiblePosition = 19
        Representante.Header.VisiblePosition = 20
        Iva.Header.VisiblePosition = 21
        Porcen_Recargo.Header.VisiblePosition = 22
        Importe_Punto_Verde.Header.VisiblePosition = 23
        Porcen_Punto_Verde.Header.VisiblePosition = 24
        Observaciones_Factur.Header.VisiblePosition = 25
        FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Header.VisiblePosition = 26
        FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Header.VisiblePosition = 27
        Band3_FacturasVentaLineasDetalle.Columns.AddRange(New Object() {Serie_Factura1, Num_Factura2, Fecha_Factura1, Codigo_Cliente1, Serie2, Num_Albaran1, Linea1, Almacen, Nombre_Almacen, Articulo, Descripcion, Unidades, Num_Lote, Precio, Dto1, Dto2, Punto_Verde, Total1, Porcen_Iva, Nombre_Representante, Representante, Iva, Porcen_Recargo, Importe_Punto_Verde, Porcen_Punto_Verde, Observaciones_Factur, FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux, FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux})
        Band3_FacturasVentaLineasDetalle.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Band3_FacturasVentaLineasDetalle.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Band3_FacturasVentaLineasDetalle.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Band3_FacturasVentaLineasDetalle.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Band3_FacturasVentaLineasDetalle.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        Band3_FacturasVentaLineasDetalle.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        Band3_FacturasVentaLineasDetalle.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Band3_FacturasVentaLineasDetalle.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Band3_FacturasVentaLineasDetalle.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band3_FacturasVentaLineasDetalle.Override.AllowRowLayoutCellSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band3_FacturasVentaLineasDetalle.Override.AllowRowLayoutColMoving = Infragistics.Win.Layout.GridBagLayoutAllowMoving.None
        Band3_FacturasVentaLineasDetalle.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band3_FacturasVentaLineasDetalle.Override.AllowRowLayoutLabelSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band3_FacturasVentaLineasDetalle.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Band3_FacturasVentaLineasDetalle.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Serie3.Header.VisiblePosition = 0
        Num_Albaran2.Header.VisiblePosition = 1
        Linea2.Header.VisiblePosition = 2
        StrTyCConcatenado.Header.VisiblePosition = 3
        StrTyCAgrupado.Header.VisiblePosition = 4
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Columns.AddRange(New Object() {Serie3, Num_Albaran2, Linea2, StrTyCConcatenado, StrTyCAgrupado})
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowRowLayoutCellSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowRowLayoutColMoving = Infragistics.Win.Layout.GridBagLayoutAllowMoving.None
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowRowLayoutLabelSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Serie4.Header.VisiblePosition = 0
        Num_Albaran3.Header.VisiblePosition = 1
        Linea3.Header.VisiblePosition = 2
        StrNumerosDeSerie.Header.VisiblePosition = 3
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Columns.AddRange(New Object() {Serie4, Num_Albaran3, Linea3, StrNumerosDeSerie})
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowRowLayoutCellSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowRowLayoutColMoving = Infragistics.Win.Layout.GridBagLayoutAllowMoving.None
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowRowLayoutLabelSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Serie_Albaran1.Header.VisiblePosition = 0
        Num_Albaran4.Header.VisiblePosition = 1
        Fecha_Albaran1.Header.VisiblePosition = 2
        Articulo1.Header.VisiblePosition = 3
        Descripcion1.Header.VisiblePosition = 4
        Unidades1.Header.VisiblePosition = 5
        Precio1.Header.VisiblePosition = 6
        Dto11.Header.VisiblePosition = 7
        Dto21.Header.VisiblePosition = 8
        Total2.Header.VisiblePosition = 9
        PosicionVisual.Header.VisiblePosition = 10
        Linea4.Header.VisiblePosition = 11
        VistaLineasFactura_VistaSubLineasFactura.Header.VisiblePosition = 12
        Band6_VistaLineasFactura.Columns.AddRange(New Object() {Serie_Albaran1, Num_Albaran4, Fecha_Albaran1, Articulo1, Descripcion1, Unidades1, Precio1, Dto11, Dto21, Total2, PosicionVisual, Linea4, VistaLineasFactura_VistaSubLineasFactura})
        Band6_VistaLineasFactura.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Band6_VistaLineasFactura.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Band6_VistaLineasFactura.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Band6_VistaLineasFactura.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Band6_VistaLineasFactura.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        Band6_VistaLineasFactura.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        Band6_VistaLineasFactura.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Band6_VistaLineasFactura.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Band6_VistaLineasFactura.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band6_VistaLineasFactura.Override.AllowRowLayoutCellSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band6_VistaLineasFactura.Override.AllowRowLayoutColMoving = Infragistics.Win.Layout.GridBagLayoutAllowMoving.None
        Band6_VistaLineasFactura.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band6_VistaLineasFactura.Override.AllowRowLayoutLabelSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band6_VistaLineasFactura.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Band6_VistaLineasFactura.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        N_Serie.Header.VisiblePosition = 0
        Serie5.Header.VisiblePosition = 1
        Num_Albaran5.Header.VisiblePosition = 2
        Linea5.Header.VisiblePosition = 3
        Band11.Columns.AddRange(New Object() {N_Serie, Serie5, Num_Albaran5, Linea5})
        Band11.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Band11.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Band11.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Band11.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Band11.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        Band11.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        Band11.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Band11.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Band11.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band11.Override.AllowRowLayoutCellSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band11.Override.AllowRowLayoutColMoving = Infragistics.Win.Layout.GridBagLayoutAllowMoving.None
        Band11.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band11.Override.AllowRowLayoutLabelSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band11.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Band11.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Serie6.Header.VisiblePosition = 0
        Num_Factura3.Header.VisiblePosition = 1
        Linea6.Header.VisiblePosition = 2
        Fecha.Header.VisiblePosition = 3
        Importe.Header.VisiblePosition = 4
        Recibo.Header.VisiblePosition = 5
        Medio_De_Cobro.Header.VisiblePosition = 6
        Desc_MedioCobro.Header.VisiblePosition = 7
        Num_Remesa.Header.VisiblePosition = 8
        Pagado.Header.VisiblePosition = 9
        Codigo_Cliente2.Header.VisiblePosition = 10
        Fecha_Pago.Header.VisiblePosition = 11
        Devolucion.Header.VisiblePosition = 12
        Comentario_Devolucion.Header.VisiblePosition = 13
        Cobro_Desde_Tpv.Header.VisiblePosition = 14
        Forma_Pago1.Header.VisiblePosition = 15
        Desc_Forma_Pago.Header.VisiblePosition = 16
        Terminal.Header.VisiblePosition = 17
        Recibo_Impreso.Header.VisiblePosition = 18
        Cuenta_Bancaria.Header.VisiblePosition = 19
        Band9_Vto.Columns.AddRange(New Object() {Serie6, Num_Factura3, Linea6, Fecha, Importe, Recibo, Medio_De_Cobro, Desc_MedioCobro, Num_Remesa, Pagado, Codigo_Cliente2, Fecha_Pago, Devolucion, Comentario_Devolucion, Cobro_Desde_Tpv, Forma_Pago1, Desc_Forma_Pago, Terminal, Recibo_Impreso, Cuenta_Bancaria})
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Band9_Vto.Header.Appearance = Appearance5
        Band9_Vto.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Band9_Vto.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Band9_Vto.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Band9_Vto.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Band9_Vto.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        Band9_Vto.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        Band9_Vto.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Band9_Vto.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Band9_Vto.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band9_Vto.Override.AllowRowLayoutCellSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band9_Vto.Override.AllowRowLayoutColMoving = Infragistics.Win.Layout.GridBagLayoutAllowMoving.None
        Band9_Vto.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Band9_Vto.Override.AllowRowLayoutLabelSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        Band9_Vto.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Band9_Vto.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.BandsSerializer.Add(Band0)
        Me.Grid.DisplayLayout.BandsSerializer.Add(Band2)
        Me.Grid.DisplayLayout.BandsSerializer.Add(Band3_FacturasVentaLineasDetalle)
        Me.Grid.DisplayLayout.BandsSerializer.Add(Band4_FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux)
        Me.Grid.DisplayLayout.BandsSerializer.Add(Band5_FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux)
        Me.Grid.DisplayLayout.BandsSerializer.Add(Band6_VistaLineasFactura)
        Me.Grid.DisplayLayout.BandsSerializer.Add(Band11)
        Me.Grid.DisplayLayout.BandsSerializer.Add(Band9_Vto)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Me.Grid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.Grid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Appearance7.BackColor2 = System.Drawing.Color.SlateGray
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Appearance7.ForeColor = System.Drawing.Color.Black
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance7
        Me.Grid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.Lavender
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Me.Grid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance6.BackColor = System.Drawing.Color.SlateGray
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.White
        Me.Grid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance6
        Me.Grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(8, 142)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(883, 471)
        Me.Grid.TabIndex = 58
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "FacturasVenta_Cabecera"
        Me.InvoiceBindingSource.DataSource = Me.InvoiceDataSet
        '
        'InvoiceDataSet
        '
        Me.InvoiceDataSet.DataSetName = "DsFacturasGestion"
        Me.InvoiceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerCodeEditor
        '
        Me.CustomerCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCodeEditor.Location = New System.Drawing.Point(106, 28)
        Me.CustomerCodeEditor.Name = "CodCliente"
        Me.CustomerCodeEditor.Size = New System.Drawing.Size(67, 22)
        Me.CustomerCodeEditor.TabIndex = 55
        Me.CustomerCodeEditor.Value = Nothing
        '
        'CustomerCodeLabel
        '
        Me.CustomerCodeLabel.AutoSize = True
        Me.CustomerCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCodeLabel.Location = New System.Drawing.Point(12, 32)
        Me.CustomerCodeLabel.Name = "Fecha_CaducidadLabel"
        Me.CustomerCodeLabel.Size = New System.Drawing.Size(88, 15)
        Me.CustomerCodeLabel.TabIndex = 56
        Me.CustomerCodeLabel.Text = "Código Cliente"
        '
        'SearchCustomerButton
        '
        Me.SearchCustomerButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchCustomerButton.CausesValidation = False
        Me.SearchCustomerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchCustomerButton.Location = New System.Drawing.Point(179, 28)
        Me.SearchCustomerButton.Name = "BuscarCliente"
        Me.SearchCustomerButton.Size = New System.Drawing.Size(43, 22)
        Me.SearchCustomerButton.TabIndex = 57
        Me.SearchCustomerButton.TabStop = False
        Me.SearchCustomerButton.Text = ". . ."
        Me.SearchCustomerButton.UseVisualStyleBackColor = True
        '
        'CustomerNameLabel
        '
        Me.CustomerNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CustomerNameLabel.Location = New System.Drawing.Point(228, 28)
        Me.CustomerNameLabel.Name = "NomCliente"
        Me.CustomerNameLabel.Size = New System.Drawing.Size(451, 22)
        Me.CustomerNameLabel.TabIndex = 58
        Me.CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance11
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(216, 10)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance11
        Me.HelpButton.Size = New System.Drawing.Size(140, 35)
        Me.HelpButton.TabIndex = 91
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'DetailedPrintButton
        '
        Me.DetailedPrintButton.Appearance = Appearance12
        Me.DetailedPrintButton.BackColor = System.Drawing.Color.Transparent
        Me.DetailedPrintButton.ConHover = True
        Me.DetailedPrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DetailedPrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailedPrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.DetailedPrintButton.Image = Nothing
        Me.DetailedPrintButton.Location = New System.Drawing.Point(554, 10)
        Me.DetailedPrintButton.Name = "ImpDetallado"
        Me.DetailedPrintButton.PressedAppearance = Appearance12
        Me.DetailedPrintButton.Size = New System.Drawing.Size(140, 35)
        Me.DetailedPrintButton.TabIndex = 90
        Me.DetailedPrintButton.Text = "Impresión Detallado"
        Me.DetailedPrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DetailedPrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'GeneralPrintButton
        '
        Me.GeneralPrintButton.Appearance = Appearance13
        Me.GeneralPrintButton.BackColor = System.Drawing.Color.Transparent
        Me.GeneralPrintButton.ConHover = True
        Me.GeneralPrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GeneralPrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralPrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.GeneralPrintButton.Image = Nothing
        Me.GeneralPrintButton.Location = New System.Drawing.Point(385, 10)
        Me.GeneralPrintButton.Name = "ImpGeneral"
        Me.GeneralPrintButton.PressedAppearance = Appearance13
        Me.GeneralPrintButton.Size = New System.Drawing.Size(140, 35)
        Me.GeneralPrintButton.TabIndex = 89
        Me.GeneralPrintButton.Text = "Impresión General"
        Me.GeneralPrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GeneralPrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'ReadButton
        '
        Me.ReadButton.Appearance = Appearance14
        Me.ReadButton.BackColor = System.Drawing.Color.Transparent
        Me.ReadButton.ConHover = True
        Me.ReadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ReadButton.Image = Nothing
        Me.ReadButton.Location = New System.Drawing.Point(723, 10)
        Me.ReadButton.Name = "Leer"
        Me.ReadButton.PressedAppearance = Appearance14
        Me.ReadButton.Size = New System.Drawing.Size(140, 35)
        Me.ReadButton.TabIndex = 83
        Me.ReadButton.Text = "Leer"
        Me.ReadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance15
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(47, 10)
        Me.ExitButton.Name = "Funcion6"
        Me.ExitButton.PressedAppearance = Appearance15
        Me.ExitButton.Size = New System.Drawing.Size(140, 35)
        Me.ExitButton.TabIndex = 82
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'CustomerAccountForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 690)
        Me.Name = "FormCuentaCorrienteCliente"
        Me.Text = "CUENTA CORRIENTE CLIENTE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceDataSet As CapaDatos_Gestion.DsFacturasGestion
    Friend WithEvents CustomerCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CustomerCodeLabel As System.Windows.Forms.Label
    Friend WithEvents SearchCustomerButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TotalInvoicedValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalPaidValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalPendingValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalPendingCaption As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GeneralPrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DetailedPrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco

    Friend WithEvents Grid As CapaUtil.TellaNoGrid
End Class
