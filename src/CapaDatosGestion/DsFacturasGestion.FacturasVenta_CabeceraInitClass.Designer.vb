Partial Public Class DsFacturasGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FacturasVenta_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasVenta_CabeceraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Factura = New Global.System.Data.DataColumn("Num_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Factura)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnPorcen_Iva1 = New Global.System.Data.DataColumn("Porcen_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva1)
            Me.columnPorcen_Rec1 = New Global.System.Data.DataColumn("Porcen_Rec1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec1)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnImpor_Iva1 = New Global.System.Data.DataColumn("Impor_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva1)
            Me.columnImpor_Rec1 = New Global.System.Data.DataColumn("Impor_Rec1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec1)
            Me.columnPorcen_Iva2 = New Global.System.Data.DataColumn("Porcen_Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva2)
            Me.columnPorcen_Rec2 = New Global.System.Data.DataColumn("Porcen_Rec2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec2)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnImpor_Iva2 = New Global.System.Data.DataColumn("Impor_Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva2)
            Me.columnImpor_Rec2 = New Global.System.Data.DataColumn("Impor_Rec2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec2)
            Me.columnPorcen_Iva3 = New Global.System.Data.DataColumn("Porcen_Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva3)
            Me.columnPorcen_Rec3 = New Global.System.Data.DataColumn("Porcen_Rec3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec3)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnImpor_Iva3 = New Global.System.Data.DataColumn("Impor_Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva3)
            Me.columnImpor_Rec3 = New Global.System.Data.DataColumn("Impor_Rec3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec3)
            Me.columnPorcen_Iva4 = New Global.System.Data.DataColumn("Porcen_Iva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva4)
            Me.columnPorcen_Rec4 = New Global.System.Data.DataColumn("Porcen_Rec4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec4)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnImpor_Iva4 = New Global.System.Data.DataColumn("Impor_Iva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva4)
            Me.columnImpor_Rec4 = New Global.System.Data.DataColumn("Impor_Rec4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec4)
            Me.columnPorcen_Iva5 = New Global.System.Data.DataColumn("Porcen_Iva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva5)
            Me.columnPorcen_Rec5 = New Global.System.Data.DataColumn("Porcen_Rec5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec5)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnImpor_Iva5 = New Global.System.Data.DataColumn("Impor_Iva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva5)
            Me.columnImpor_Rec5 = New Global.System.Data.DataColumn("Impor_Rec5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec5)
            Me.columnTotal_Bases = New Global.System.Data.DataColumn("Total_Bases", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Bases)
            Me.columnTotal_Base_Antes_Dto = New Global.System.Data.DataColumn("Total_Base_Antes_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Antes_Dto)
            Me.columnTotal_Ivas = New Global.System.Data.DataColumn("Total_Ivas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ivas)
            Me.columnTotal_Rec = New Global.System.Data.DataColumn("Total_Rec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Rec)
            Me.columnTotal_Factura = New Global.System.Data.DataColumn("Total_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Factura)
            Me.columnNombre_Fiscal = New Global.System.Data.DataColumn("Nombre_Fiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal)
            Me.columnNombre_Comercial = New Global.System.Data.DataColumn("Nombre_Comercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Comercial)
            Me.columnDireccion1_Cliente = New Global.System.Data.DataColumn("Direccion1_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion1_Cliente)
            Me.columnDireccion2_Cliente = New Global.System.Data.DataColumn("Direccion2_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2_Cliente)
            Me.columnCP_Cliente = New Global.System.Data.DataColumn("CP_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Cliente)
            Me.columnPoblacion_Cliente = New Global.System.Data.DataColumn("Poblacion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Cliente)
            Me.columnProvincia_Cliente = New Global.System.Data.DataColumn("Provincia_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Cliente)
            Me.columnDireccion1_Envio = New Global.System.Data.DataColumn("Direccion1_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion1_Envio)
            Me.columnDireccion2_Envio = New Global.System.Data.DataColumn("Direccion2_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2_Envio)
            Me.columnCP_Envio = New Global.System.Data.DataColumn("CP_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Envio)
            Me.columnPoblacion_Envio = New Global.System.Data.DataColumn("Poblacion_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Envio)
            Me.columnProvincia_Envio = New Global.System.Data.DataColumn("Provincia_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Envio)
            Me.columnEMail_Envio = New Global.System.Data.DataColumn("EMail_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail_Envio)
            Me.columnTotal_Punto_Verde = New Global.System.Data.DataColumn("Total_Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Punto_Verde)
            Me.columnPorcen_Dto = New Global.System.Data.DataColumn("Porcen_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Dto)
            Me.columnImporte_Dto = New Global.System.Data.DataColumn("Importe_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Dto)
            Me.columnPorcen_Reten_Fiscal = New Global.System.Data.DataColumn("Porcen_Reten_Fiscal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Reten_Fiscal)
            Me.columnBase_Reten_Fiscal = New Global.System.Data.DataColumn("Base_Reten_Fiscal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_Reten_Fiscal)
            Me.columnImporte_Reten_Fiscal = New Global.System.Data.DataColumn("Importe_Reten_Fiscal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Reten_Fiscal)
            Me.columnPorcen_Reten_Comercial = New Global.System.Data.DataColumn("Porcen_Reten_Comercial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Reten_Comercial)
            Me.columnBase_Reten_Comercial = New Global.System.Data.DataColumn("Base_Reten_Comercial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_Reten_Comercial)
            Me.columnImporte_Reten_Comercial = New Global.System.Data.DataColumn("Importe_Reten_Comercial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Reten_Comercial)
            Me.columnTotal_A_Liquidar = New Global.System.Data.DataColumn("Total_A_Liquidar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_A_Liquidar)
            Me.columnInicio_Cta_IBAN = New Global.System.Data.DataColumn("Inicio_Cta_IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInicio_Cta_IBAN)
            Me.columnCuenta_Corriente = New Global.System.Data.DataColumn("Cuenta_Corriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_Corriente)
            Me.columnCobros_Total_Pagado = New Global.System.Data.DataColumn("Cobros_Total_Pagado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCobros_Total_Pagado)
            Me.columnCobros_Total_Pendiente = New Global.System.Data.DataColumn("Cobros_Total_Pendiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCobros_Total_Pendiente)
            Me.columnTipo_Remesa = New Global.System.Data.DataColumn("Tipo_Remesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Remesa)
            Me.columnPorcen_Dto_ProntoPago = New Global.System.Data.DataColumn("Porcen_Dto_ProntoPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Dto_ProntoPago)
            Me.columnImporte_Dto_ProntoPago = New Global.System.Data.DataColumn("Importe_Dto_ProntoPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Dto_ProntoPago)
            Me.columnPorcen_Financiacion = New Global.System.Data.DataColumn("Porcen_Financiacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Financiacion)
            Me.columnImporte_Financiacion = New Global.System.Data.DataColumn("Importe_Financiacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Financiacion)
            Me.columnBase_Dto_ProntoPago = New Global.System.Data.DataColumn("Base_Dto_ProntoPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_Dto_ProntoPago)
            Me.columnBase_Financiacion = New Global.System.Data.DataColumn("Base_Financiacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_Financiacion)
            Me.columnNif_Cliente = New Global.System.Data.DataColumn("Nif_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif_Cliente)
            Me.columnEnviado_Comunicaciones = New Global.System.Data.DataColumn("Enviado_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviado_Comunicaciones)
            Me.columnRecibido_Comunicaciones = New Global.System.Data.DataColumn("Recibido_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibido_Comunicaciones)
            Me.columnEs_FraRectificada = New Global.System.Data.DataColumn("Es_FraRectificada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_FraRectificada)
            Me.columnFra_Rectidicada_Serie = New Global.System.Data.DataColumn("Fra_Rectidicada_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFra_Rectidicada_Serie)
            Me.columnFra_Rectificada_NumFactura = New Global.System.Data.DataColumn("Fra_Rectificada_NumFactura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFra_Rectificada_NumFactura)
            Me.columnFra_Rectificada_Fecha = New Global.System.Data.DataColumn("Fra_Rectificada_Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFra_Rectificada_Fecha)
            Me.columnFra_Rectificada_Importe = New Global.System.Data.DataColumn("Fra_Rectificada_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFra_Rectificada_Importe)
            Me.columnFra_Rectificada_Concepto1 = New Global.System.Data.DataColumn("Fra_Rectificada_Concepto1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFra_Rectificada_Concepto1)
            Me.columnFra_Rectificada_Concepto2 = New Global.System.Data.DataColumn("Fra_Rectificada_Concepto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFra_Rectificada_Concepto2)
            Me.columnFra_Rectificada_Concepto3 = New Global.System.Data.DataColumn("Fra_Rectificada_Concepto3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFra_Rectificada_Concepto3)
            Me.columnDelegacion = New Global.System.Data.DataColumn("Delegacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelegacion)
            Me.columnNombre_Delegacion = New Global.System.Data.DataColumn("Nombre_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Delegacion)
            Me.columnDireccion1_Delegacion = New Global.System.Data.DataColumn("Direccion1_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion1_Delegacion)
            Me.columnDireccion2_Delegacion = New Global.System.Data.DataColumn("Direccion2_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2_Delegacion)
            Me.columnCP_Delegacion = New Global.System.Data.DataColumn("CP_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Delegacion)
            Me.columnPoblacion_Delegacion = New Global.System.Data.DataColumn("Poblacion_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Delegacion)
            Me.columnProvincia_Delegacion = New Global.System.Data.DataColumn("Provincia_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Delegacion)
            Me.columnEMail_Delegacion = New Global.System.Data.DataColumn("EMail_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail_Delegacion)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnTelefonoMovil = New Global.System.Data.DataColumn("TelefonoMovil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoMovil)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnE_Mail = New Global.System.Data.DataColumn("E_Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mail)
            Me.columnTelefono1_Delegacion = New Global.System.Data.DataColumn("Telefono1_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1_Delegacion)
            Me.columnTelefono2_Delegacion = New Global.System.Data.DataColumn("Telefono2_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2_Delegacion)
            Me.columnTelefonoMovil_Delegacion = New Global.System.Data.DataColumn("TelefonoMovil_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoMovil_Delegacion)
            Me.columnFax_Delegacion = New Global.System.Data.DataColumn("Fax_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_Delegacion)
            Me.columnTelefono1_Envio = New Global.System.Data.DataColumn("Telefono1_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1_Envio)
            Me.columnTelefono2_Envio = New Global.System.Data.DataColumn("Telefono2_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2_Envio)
            Me.columnTelefonoMovil_Envio = New Global.System.Data.DataColumn("TelefonoMovil_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoMovil_Envio)
            Me.columnFax_Envio = New Global.System.Data.DataColumn("Fax_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_Envio)
            Me.columnTipoDocumento_Cliente = New Global.System.Data.DataColumn("TipoDocumento_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento_Cliente)
            Me.columnControlFiscalIdentificativo = New Global.System.Data.DataColumn("ControlFiscalIdentificativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalIdentificativo)
            Me.columnControlFiscalQR = New Global.System.Data.DataColumn("ControlFiscalQR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalQR)
            Me.columnControlFiscalIdentificativo1 = New Global.System.Data.DataColumn("ControlFiscalIdentificativo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalIdentificativo1)
            Me.columnControlFiscalIdentificativo2 = New Global.System.Data.DataColumn("ControlFiscalIdentificativo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalIdentificativo2)
            Me.columnNum_Impresiones = New Global.System.Data.DataColumn("Num_Impresiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Impresiones)
            Me.columnEnviado_WebLink = New Global.System.Data.DataColumn("Enviado_WebLink", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviado_WebLink)
            Me.columnCodigoPaisResidencia_Cliente = New Global.System.Data.DataColumn("CodigoPaisResidencia_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPaisResidencia_Cliente)
            Me.columnVendedorNIF = New Global.System.Data.DataColumn("VendedorNIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedorNIF)
            Me.columnFecha_Sistema = New Global.System.Data.DataColumn("Fecha_Sistema", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Sistema)
            Me.columnFecha_Operacion = New Global.System.Data.DataColumn("Fecha_Operacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Operacion)
            Me.columnNombre_Fiscal_Largo = New Global.System.Data.DataColumn("Nombre_Fiscal_Largo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal_Largo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNum_Factura}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 6
            Me.columnNum_Factura.AllowDBNull = false
            Me.columnFecha_Factura.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnForma_Pago.AllowDBNull = false
            Me.columnPorcen_Iva1.AllowDBNull = false
            Me.columnPorcen_Rec1.AllowDBNull = false
            Me.columnBase1.AllowDBNull = false
            Me.columnImpor_Iva1.AllowDBNull = false
            Me.columnImpor_Rec1.AllowDBNull = false
            Me.columnPorcen_Iva2.AllowDBNull = false
            Me.columnPorcen_Rec2.AllowDBNull = false
            Me.columnBase2.AllowDBNull = false
            Me.columnImpor_Iva2.AllowDBNull = false
            Me.columnImpor_Rec2.AllowDBNull = false
            Me.columnPorcen_Iva3.AllowDBNull = false
            Me.columnPorcen_Rec3.AllowDBNull = false
            Me.columnBase3.AllowDBNull = false
            Me.columnImpor_Iva3.AllowDBNull = false
            Me.columnImpor_Rec3.AllowDBNull = false
            Me.columnPorcen_Iva4.AllowDBNull = false
            Me.columnPorcen_Rec4.AllowDBNull = false
            Me.columnBase4.AllowDBNull = false
            Me.columnImpor_Iva4.AllowDBNull = false
            Me.columnImpor_Rec4.AllowDBNull = false
            Me.columnPorcen_Iva5.AllowDBNull = false
            Me.columnPorcen_Rec5.AllowDBNull = false
            Me.columnBase5.AllowDBNull = false
            Me.columnImpor_Iva5.AllowDBNull = false
            Me.columnImpor_Rec5.AllowDBNull = false
            Me.columnTotal_Bases.AllowDBNull = false
            Me.columnTotal_Base_Antes_Dto.AllowDBNull = false
            Me.columnTotal_Ivas.AllowDBNull = false
            Me.columnTotal_Rec.AllowDBNull = false
            Me.columnTotal_Factura.AllowDBNull = false
            Me.columnNombre_Fiscal.AllowDBNull = false
            Me.columnNombre_Fiscal.MaxLength = 40
            Me.columnNombre_Comercial.AllowDBNull = false
            Me.columnNombre_Comercial.MaxLength = 40
            Me.columnDireccion1_Cliente.AllowDBNull = false
            Me.columnDireccion1_Cliente.MaxLength = 40
            Me.columnDireccion2_Cliente.AllowDBNull = false
            Me.columnDireccion2_Cliente.MaxLength = 40
            Me.columnCP_Cliente.AllowDBNull = false
            Me.columnCP_Cliente.MaxLength = 10
            Me.columnPoblacion_Cliente.AllowDBNull = false
            Me.columnPoblacion_Cliente.MaxLength = 40
            Me.columnProvincia_Cliente.AllowDBNull = false
            Me.columnProvincia_Cliente.MaxLength = 40
            Me.columnDireccion1_Envio.AllowDBNull = false
            Me.columnDireccion1_Envio.MaxLength = 40
            Me.columnDireccion2_Envio.AllowDBNull = false
            Me.columnDireccion2_Envio.MaxLength = 40
            Me.columnCP_Envio.AllowDBNull = false
            Me.columnCP_Envio.MaxLength = 10
            Me.columnPoblacion_Envio.AllowDBNull = false
            Me.columnPoblacion_Envio.MaxLength = 40
            Me.columnProvincia_Envio.AllowDBNull = false
            Me.columnProvincia_Envio.MaxLength = 40
            Me.columnEMail_Envio.AllowDBNull = false
            Me.columnEMail_Envio.MaxLength = 60
            Me.columnTotal_Punto_Verde.AllowDBNull = false
            Me.columnPorcen_Dto.AllowDBNull = false
            Me.columnImporte_Dto.AllowDBNull = false
            Me.columnPorcen_Reten_Fiscal.AllowDBNull = false
            Me.columnBase_Reten_Fiscal.AllowDBNull = false
            Me.columnImporte_Reten_Fiscal.AllowDBNull = false
            Me.columnPorcen_Reten_Comercial.AllowDBNull = false
            Me.columnBase_Reten_Comercial.AllowDBNull = false
            Me.columnImporte_Reten_Comercial.AllowDBNull = false
            Me.columnTotal_A_Liquidar.AllowDBNull = false
            Me.columnInicio_Cta_IBAN.AllowDBNull = false
            Me.columnInicio_Cta_IBAN.MaxLength = 4
            Me.columnCuenta_Corriente.AllowDBNull = false
            Me.columnCuenta_Corriente.MaxLength = 20
            Me.columnCobros_Total_Pagado.AllowDBNull = false
            Me.columnCobros_Total_Pendiente.AllowDBNull = false
            Me.columnTipo_Remesa.AllowDBNull = false
            Me.columnPorcen_Dto_ProntoPago.AllowDBNull = false
            Me.columnImporte_Dto_ProntoPago.AllowDBNull = false
            Me.columnPorcen_Financiacion.AllowDBNull = false
            Me.columnImporte_Financiacion.AllowDBNull = false
            Me.columnBase_Dto_ProntoPago.AllowDBNull = false
            Me.columnBase_Financiacion.AllowDBNull = false
            Me.columnNif_Cliente.AllowDBNull = false
            Me.columnNif_Cliente.MaxLength = 15
            Me.columnEnviado_Comunicaciones.AllowDBNull = false
            Me.columnRecibido_Comunicaciones.AllowDBNull = false
            Me.columnEs_FraRectificada.AllowDBNull = false
            Me.columnFra_Rectidicada_Serie.AllowDBNull = false
            Me.columnFra_Rectidicada_Serie.MaxLength = 6
            Me.columnFra_Rectificada_NumFactura.AllowDBNull = false
            Me.columnFra_Rectificada_Fecha.AllowDBNull = false
            Me.columnFra_Rectificada_Importe.AllowDBNull = false
            Me.columnFra_Rectificada_Concepto1.AllowDBNull = false
            Me.columnFra_Rectificada_Concepto1.MaxLength = 50
            Me.columnFra_Rectificada_Concepto2.AllowDBNull = false
            Me.columnFra_Rectificada_Concepto2.MaxLength = 50
            Me.columnFra_Rectificada_Concepto3.AllowDBNull = false
            Me.columnFra_Rectificada_Concepto3.MaxLength = 50
            Me.columnDelegacion.AllowDBNull = false
            Me.columnNombre_Delegacion.AllowDBNull = false
            Me.columnNombre_Delegacion.MaxLength = 40
            Me.columnDireccion1_Delegacion.AllowDBNull = false
            Me.columnDireccion1_Delegacion.MaxLength = 40
            Me.columnDireccion2_Delegacion.AllowDBNull = false
            Me.columnDireccion2_Delegacion.MaxLength = 40
            Me.columnCP_Delegacion.AllowDBNull = false
            Me.columnCP_Delegacion.MaxLength = 50
            Me.columnPoblacion_Delegacion.AllowDBNull = false
            Me.columnPoblacion_Delegacion.MaxLength = 40
            Me.columnProvincia_Delegacion.AllowDBNull = false
            Me.columnProvincia_Delegacion.MaxLength = 40
            Me.columnEMail_Delegacion.AllowDBNull = false
            Me.columnEMail_Delegacion.MaxLength = 60
            Me.columnTelefono1.AllowDBNull = false
            Me.columnTelefono1.MaxLength = 15
            Me.columnTelefono2.AllowDBNull = false
            Me.columnTelefono2.MaxLength = 15
            Me.columnTelefonoMovil.AllowDBNull = false
            Me.columnTelefonoMovil.MaxLength = 15
            Me.columnFax.AllowDBNull = false
            Me.columnFax.MaxLength = 15
            Me.columnE_Mail.AllowDBNull = false
            Me.columnE_Mail.MaxLength = 60
            Me.columnTelefono1_Delegacion.AllowDBNull = false
            Me.columnTelefono1_Delegacion.MaxLength = 15
            Me.columnTelefono2_Delegacion.AllowDBNull = false
            Me.columnTelefono2_Delegacion.MaxLength = 15
            Me.columnTelefonoMovil_Delegacion.AllowDBNull = false
            Me.columnTelefonoMovil_Delegacion.MaxLength = 15
            Me.columnFax_Delegacion.AllowDBNull = false
            Me.columnFax_Delegacion.MaxLength = 15
            Me.columnTelefono1_Envio.AllowDBNull = false
            Me.columnTelefono1_Envio.MaxLength = 15
            Me.columnTelefono2_Envio.AllowDBNull = false
            Me.columnTelefono2_Envio.MaxLength = 15
            Me.columnTelefonoMovil_Envio.AllowDBNull = false
            Me.columnTelefonoMovil_Envio.MaxLength = 15
            Me.columnFax_Envio.AllowDBNull = false
            Me.columnFax_Envio.MaxLength = 15
            Me.columnTipoDocumento_Cliente.AllowDBNull = false
            Me.columnControlFiscalIdentificativo.AllowDBNull = false
            Me.columnControlFiscalIdentificativo.MaxLength = 100
            Me.columnControlFiscalQR.AllowDBNull = false
            Me.columnControlFiscalQR.MaxLength = 200
            Me.columnControlFiscalIdentificativo1.AllowDBNull = false
            Me.columnControlFiscalIdentificativo1.MaxLength = 50
            Me.columnControlFiscalIdentificativo2.AllowDBNull = false
            Me.columnControlFiscalIdentificativo2.MaxLength = 50
            Me.columnNum_Impresiones.AllowDBNull = false
            Me.columnEnviado_WebLink.AllowDBNull = false
            Me.columnCodigoPaisResidencia_Cliente.AllowDBNull = false
            Me.columnVendedorNIF.AllowDBNull = false
            Me.columnVendedorNIF.MaxLength = 25
            Me.columnFecha_Sistema.AllowDBNull = false
            Me.columnFecha_Operacion.AllowDBNull = false
            Me.columnNombre_Fiscal_Largo.AllowDBNull = false
            Me.columnNombre_Fiscal_Largo.MaxLength = 120
        End Sub
    End Class
    
End Class
