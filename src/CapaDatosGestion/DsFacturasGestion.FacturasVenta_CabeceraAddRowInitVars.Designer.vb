Option Strict Off
Option Explicit On

Partial Public Class DsFacturasGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FacturasVenta_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasVenta_CabeceraRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNum_Factura As Global.System.Data.DataColumn
        
        Private columnFecha_Factura As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnForma_Pago As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva1 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec1 As Global.System.Data.DataColumn
        
        Private columnBase1 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva1 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec1 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva2 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec2 As Global.System.Data.DataColumn
        
        Private columnBase2 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva2 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec2 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva3 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec3 As Global.System.Data.DataColumn
        
        Private columnBase3 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva3 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec3 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva4 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec4 As Global.System.Data.DataColumn
        
        Private columnBase4 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva4 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec4 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva5 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec5 As Global.System.Data.DataColumn
        
        Private columnBase5 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva5 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec5 As Global.System.Data.DataColumn
        
        Private columnTotal_Bases As Global.System.Data.DataColumn
        
        Private columnTotal_Base_Antes_Dto As Global.System.Data.DataColumn
        
        Private columnTotal_Ivas As Global.System.Data.DataColumn
        
        Private columnTotal_Rec As Global.System.Data.DataColumn
        
        Private columnTotal_Factura As Global.System.Data.DataColumn
        
        Private columnNombre_Fiscal As Global.System.Data.DataColumn
        
        Private columnNombre_Comercial As Global.System.Data.DataColumn
        
        Private columnDireccion1_Cliente As Global.System.Data.DataColumn
        
        Private columnDireccion2_Cliente As Global.System.Data.DataColumn
        
        Private columnCP_Cliente As Global.System.Data.DataColumn
        
        Private columnPoblacion_Cliente As Global.System.Data.DataColumn
        
        Private columnProvincia_Cliente As Global.System.Data.DataColumn
        
        Private columnDireccion1_Envio As Global.System.Data.DataColumn
        
        Private columnDireccion2_Envio As Global.System.Data.DataColumn
        
        Private columnCP_Envio As Global.System.Data.DataColumn
        
        Private columnPoblacion_Envio As Global.System.Data.DataColumn
        
        Private columnProvincia_Envio As Global.System.Data.DataColumn
        
        Private columnEMail_Envio As Global.System.Data.DataColumn
        
        Private columnTotal_Punto_Verde As Global.System.Data.DataColumn
        
        Private columnPorcen_Dto As Global.System.Data.DataColumn
        
        Private columnImporte_Dto As Global.System.Data.DataColumn
        
        Private columnPorcen_Reten_Fiscal As Global.System.Data.DataColumn
        
        Private columnBase_Reten_Fiscal As Global.System.Data.DataColumn
        
        Private columnImporte_Reten_Fiscal As Global.System.Data.DataColumn
        
        Private columnPorcen_Reten_Comercial As Global.System.Data.DataColumn
        
        Private columnBase_Reten_Comercial As Global.System.Data.DataColumn
        
        Private columnImporte_Reten_Comercial As Global.System.Data.DataColumn
        
        Private columnTotal_A_Liquidar As Global.System.Data.DataColumn
        
        Private columnInicio_Cta_IBAN As Global.System.Data.DataColumn
        
        Private columnCuenta_Corriente As Global.System.Data.DataColumn
        
        Private columnCobros_Total_Pagado As Global.System.Data.DataColumn
        
        Private columnCobros_Total_Pendiente As Global.System.Data.DataColumn
        
        Private columnTipo_Remesa As Global.System.Data.DataColumn
        
        Private columnPorcen_Dto_ProntoPago As Global.System.Data.DataColumn
        
        Private columnImporte_Dto_ProntoPago As Global.System.Data.DataColumn
        
        Private columnPorcen_Financiacion As Global.System.Data.DataColumn
        
        Private columnImporte_Financiacion As Global.System.Data.DataColumn
        
        Private columnBase_Dto_ProntoPago As Global.System.Data.DataColumn
        
        Private columnBase_Financiacion As Global.System.Data.DataColumn
        
        Private columnNif_Cliente As Global.System.Data.DataColumn
        
        Private columnEnviado_Comunicaciones As Global.System.Data.DataColumn
        
        Private columnRecibido_Comunicaciones As Global.System.Data.DataColumn
        
        Private columnEs_FraRectificada As Global.System.Data.DataColumn
        
        Private columnFra_Rectidicada_Serie As Global.System.Data.DataColumn
        
        Private columnFra_Rectificada_NumFactura As Global.System.Data.DataColumn
        
        Private columnFra_Rectificada_Fecha As Global.System.Data.DataColumn
        
        Private columnFra_Rectificada_Importe As Global.System.Data.DataColumn
        
        Private columnFra_Rectificada_Concepto1 As Global.System.Data.DataColumn
        
        Private columnFra_Rectificada_Concepto2 As Global.System.Data.DataColumn
        
        Private columnFra_Rectificada_Concepto3 As Global.System.Data.DataColumn
        
        Private columnDelegacion As Global.System.Data.DataColumn
        
        Private columnNombre_Delegacion As Global.System.Data.DataColumn
        
        Private columnDireccion1_Delegacion As Global.System.Data.DataColumn
        
        Private columnDireccion2_Delegacion As Global.System.Data.DataColumn
        
        Private columnCP_Delegacion As Global.System.Data.DataColumn
        
        Private columnPoblacion_Delegacion As Global.System.Data.DataColumn
        
        Private columnProvincia_Delegacion As Global.System.Data.DataColumn
        
        Private columnEMail_Delegacion As Global.System.Data.DataColumn
        
        Private columnTelefono1 As Global.System.Data.DataColumn
        
        Private columnTelefono2 As Global.System.Data.DataColumn
        
        Private columnTelefonoMovil As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnE_Mail As Global.System.Data.DataColumn
        
        Private columnTelefono1_Delegacion As Global.System.Data.DataColumn
        
        Private columnTelefono2_Delegacion As Global.System.Data.DataColumn
        
        Private columnTelefonoMovil_Delegacion As Global.System.Data.DataColumn
        
        Private columnFax_Delegacion As Global.System.Data.DataColumn
        
        Private columnTelefono1_Envio As Global.System.Data.DataColumn
        
        Private columnTelefono2_Envio As Global.System.Data.DataColumn
        
        Private columnTelefonoMovil_Envio As Global.System.Data.DataColumn
        
        Private columnFax_Envio As Global.System.Data.DataColumn
        
        Private columnTipoDocumento_Cliente As Global.System.Data.DataColumn
        
        Private columnControlFiscalIdentificativo As Global.System.Data.DataColumn
        
        Private columnControlFiscalQR As Global.System.Data.DataColumn
        
        Private columnControlFiscalIdentificativo1 As Global.System.Data.DataColumn
        
        Private columnControlFiscalIdentificativo2 As Global.System.Data.DataColumn
        
        Private columnNum_Impresiones As Global.System.Data.DataColumn
        
        Private columnEnviado_WebLink As Global.System.Data.DataColumn
        
        Private columnCodigoPaisResidencia_Cliente As Global.System.Data.DataColumn
        
        Private columnVendedorNIF As Global.System.Data.DataColumn
        
        Private columnFecha_Sistema As Global.System.Data.DataColumn
        
        Private columnFecha_Operacion As Global.System.Data.DataColumn
        
        Private columnNombre_Fiscal_Largo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFacturasVenta_CabeceraRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Factura As Decimal,  _
                    ByVal Fecha_Factura As Date,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal Porcen_Iva1 As Decimal,  _
                    ByVal Porcen_Rec1 As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Impor_Iva1 As Decimal,  _
                    ByVal Impor_Rec1 As Decimal,  _
                    ByVal Porcen_Iva2 As Decimal,  _
                    ByVal Porcen_Rec2 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Impor_Iva2 As Decimal,  _
                    ByVal Impor_Rec2 As Decimal,  _
                    ByVal Porcen_Iva3 As Decimal,  _
                    ByVal Porcen_Rec3 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Impor_Iva3 As Decimal,  _
                    ByVal Impor_Rec3 As Decimal,  _
                    ByVal Porcen_Iva4 As Decimal,  _
                    ByVal Porcen_Rec4 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Impor_Iva4 As Decimal,  _
                    ByVal Impor_Rec4 As Decimal,  _
                    ByVal Porcen_Iva5 As Decimal,  _
                    ByVal Porcen_Rec5 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Impor_Iva5 As Decimal,  _
                    ByVal Impor_Rec5 As Decimal,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_Base_Antes_Dto As Decimal,  _
                    ByVal Total_Ivas As Decimal,  _
                    ByVal Total_Rec As Decimal,  _
                    ByVal Total_Factura As Decimal,  _
                    ByVal Nombre_Fiscal As String,  _
                    ByVal Nombre_Comercial As String,  _
                    ByVal Direccion1_Cliente As String,  _
                    ByVal Direccion2_Cliente As String,  _
                    ByVal CP_Cliente As String,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal Provincia_Cliente As String,  _
                    ByVal Direccion1_Envio As String,  _
                    ByVal Direccion2_Envio As String,  _
                    ByVal CP_Envio As String,  _
                    ByVal Poblacion_Envio As String,  _
                    ByVal Provincia_Envio As String,  _
                    ByVal EMail_Envio As String,  _
                    ByVal Total_Punto_Verde As Decimal,  _
                    ByVal Porcen_Dto As Decimal,  _
                    ByVal Importe_Dto As Decimal,  _
                    ByVal Porcen_Reten_Fiscal As Decimal,  _
                    ByVal Base_Reten_Fiscal As Decimal,  _
                    ByVal Importe_Reten_Fiscal As Decimal,  _
                    ByVal Porcen_Reten_Comercial As Decimal,  _
                    ByVal Base_Reten_Comercial As Decimal,  _
                    ByVal Importe_Reten_Comercial As Decimal,  _
                    ByVal Total_A_Liquidar As Decimal,  _
                    ByVal Inicio_Cta_IBAN As String,  _
                    ByVal Cuenta_Corriente As String,  _
                    ByVal Cobros_Total_Pagado As Decimal,  _
                    ByVal Cobros_Total_Pendiente As Decimal,  _
                    ByVal Tipo_Remesa As Decimal,  _
                    ByVal Porcen_Dto_ProntoPago As Decimal,  _
                    ByVal Importe_Dto_ProntoPago As Decimal,  _
                    ByVal Porcen_Financiacion As Decimal,  _
                    ByVal Importe_Financiacion As Decimal,  _
                    ByVal Base_Dto_ProntoPago As Decimal,  _
                    ByVal Base_Financiacion As Decimal,  _
                    ByVal Nif_Cliente As String,  _
                    ByVal Enviado_Comunicaciones As Boolean,  _
                    ByVal Recibido_Comunicaciones As Boolean,  _
                    ByVal Es_FraRectificada As Boolean,  _
                    ByVal Fra_Rectidicada_Serie As String,  _
                    ByVal Fra_Rectificada_NumFactura As Decimal,  _
                    ByVal Fra_Rectificada_Fecha As Date,  _
                    ByVal Fra_Rectificada_Importe As Decimal,  _
                    ByVal Fra_Rectificada_Concepto1 As String,  _
                    ByVal Fra_Rectificada_Concepto2 As String,  _
                    ByVal Fra_Rectificada_Concepto3 As String,  _
                    ByVal Delegacion As Decimal,  _
                    ByVal Nombre_Delegacion As String,  _
                    ByVal Direccion1_Delegacion As String,  _
                    ByVal Direccion2_Delegacion As String,  _
                    ByVal CP_Delegacion As String,  _
                    ByVal Poblacion_Delegacion As String,  _
                    ByVal Provincia_Delegacion As String,  _
                    ByVal EMail_Delegacion As String,  _
                    ByVal Telefono1 As String,  _
                    ByVal Telefono2 As String,  _
                    ByVal TelefonoMovil As String,  _
                    ByVal Fax As String,  _
                    ByVal E_Mail As String,  _
                    ByVal Telefono1_Delegacion As String,  _
                    ByVal Telefono2_Delegacion As String,  _
                    ByVal TelefonoMovil_Delegacion As String,  _
                    ByVal Fax_Delegacion As String,  _
                    ByVal Telefono1_Envio As String,  _
                    ByVal Telefono2_Envio As String,  _
                    ByVal TelefonoMovil_Envio As String,  _
                    ByVal Fax_Envio As String,  _
                    ByVal TipoDocumento_Cliente As Decimal,  _
                    ByVal ControlFiscalIdentificativo As String,  _
                    ByVal ControlFiscalQR As String,  _
                    ByVal ControlFiscalIdentificativo1 As String,  _
                    ByVal ControlFiscalIdentificativo2 As String,  _
                    ByVal Num_Impresiones As Decimal,  _
                    ByVal Enviado_WebLink As Boolean,  _
                    ByVal CodigoPaisResidencia_Cliente As Integer,  _
                    ByVal VendedorNIF As String,  _
                    ByVal Fecha_Sistema As Date,  _
                    ByVal Fecha_Operacion As Date,  _
                    ByVal Nombre_Fiscal_Largo As String) As FacturasVenta_CabeceraRow
            Dim rowFacturasVenta_CabeceraRow As FacturasVenta_CabeceraRow = CType(Me.NewRow,FacturasVenta_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Factura, Fecha_Factura, Codigo_Cliente, Forma_Pago, Porcen_Iva1, Porcen_Rec1, Base1, Impor_Iva1, Impor_Rec1, Porcen_Iva2, Porcen_Rec2, Base2, Impor_Iva2, Impor_Rec2, Porcen_Iva3, Porcen_Rec3, Base3, Impor_Iva3, Impor_Rec3, Porcen_Iva4, Porcen_Rec4, Base4, Impor_Iva4, Impor_Rec4, Porcen_Iva5, Porcen_Rec5, Base5, Impor_Iva5, Impor_Rec5, Total_Bases, Total_Base_Antes_Dto, Total_Ivas, Total_Rec, Total_Factura, Nombre_Fiscal, Nombre_Comercial, Direccion1_Cliente, Direccion2_Cliente, CP_Cliente, Poblacion_Cliente, Provincia_Cliente, Direccion1_Envio, Direccion2_Envio, CP_Envio, Poblacion_Envio, Provincia_Envio, EMail_Envio, Total_Punto_Verde, Porcen_Dto, Importe_Dto, Porcen_Reten_Fiscal, Base_Reten_Fiscal, Importe_Reten_Fiscal, Porcen_Reten_Comercial, Base_Reten_Comercial, Importe_Reten_Comercial, Total_A_Liquidar, Inicio_Cta_IBAN, Cuenta_Corriente, Cobros_Total_Pagado, Cobros_Total_Pendiente, Tipo_Remesa, Porcen_Dto_ProntoPago, Importe_Dto_ProntoPago, Porcen_Financiacion, Importe_Financiacion, Base_Dto_ProntoPago, Base_Financiacion, Nif_Cliente, Enviado_Comunicaciones, Recibido_Comunicaciones, Es_FraRectificada, Fra_Rectidicada_Serie, Fra_Rectificada_NumFactura, Fra_Rectificada_Fecha, Fra_Rectificada_Importe, Fra_Rectificada_Concepto1, Fra_Rectificada_Concepto2, Fra_Rectificada_Concepto3, Delegacion, Nombre_Delegacion, Direccion1_Delegacion, Direccion2_Delegacion, CP_Delegacion, Poblacion_Delegacion, Provincia_Delegacion, EMail_Delegacion, Telefono1, Telefono2, TelefonoMovil, Fax, E_Mail, Telefono1_Delegacion, Telefono2_Delegacion, TelefonoMovil_Delegacion, Fax_Delegacion, Telefono1_Envio, Telefono2_Envio, TelefonoMovil_Envio, Fax_Envio, TipoDocumento_Cliente, ControlFiscalIdentificativo, ControlFiscalQR, ControlFiscalIdentificativo1, ControlFiscalIdentificativo2, Num_Impresiones, Enviado_WebLink, CodigoPaisResidencia_Cliente, VendedorNIF, Fecha_Sistema, Fecha_Operacion, Nombre_Fiscal_Largo}
            rowFacturasVenta_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturasVenta_CabeceraRow)
            Return rowFacturasVenta_CabeceraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNum_Factura(ByVal Serie As String, ByVal Num_Factura As Decimal) As FacturasVenta_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Serie, Num_Factura}),FacturasVenta_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FacturasVenta_CabeceraDataTable = CType(MyBase.Clone,FacturasVenta_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FacturasVenta_CabeceraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Factura = MyBase.Columns("Num_Factura")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnPorcen_Iva1 = MyBase.Columns("Porcen_Iva1")
            Me.columnPorcen_Rec1 = MyBase.Columns("Porcen_Rec1")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnImpor_Iva1 = MyBase.Columns("Impor_Iva1")
            Me.columnImpor_Rec1 = MyBase.Columns("Impor_Rec1")
            Me.columnPorcen_Iva2 = MyBase.Columns("Porcen_Iva2")
            Me.columnPorcen_Rec2 = MyBase.Columns("Porcen_Rec2")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnImpor_Iva2 = MyBase.Columns("Impor_Iva2")
            Me.columnImpor_Rec2 = MyBase.Columns("Impor_Rec2")
            Me.columnPorcen_Iva3 = MyBase.Columns("Porcen_Iva3")
            Me.columnPorcen_Rec3 = MyBase.Columns("Porcen_Rec3")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnImpor_Iva3 = MyBase.Columns("Impor_Iva3")
            Me.columnImpor_Rec3 = MyBase.Columns("Impor_Rec3")
            Me.columnPorcen_Iva4 = MyBase.Columns("Porcen_Iva4")
            Me.columnPorcen_Rec4 = MyBase.Columns("Porcen_Rec4")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnImpor_Iva4 = MyBase.Columns("Impor_Iva4")
            Me.columnImpor_Rec4 = MyBase.Columns("Impor_Rec4")
            Me.columnPorcen_Iva5 = MyBase.Columns("Porcen_Iva5")
            Me.columnPorcen_Rec5 = MyBase.Columns("Porcen_Rec5")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnImpor_Iva5 = MyBase.Columns("Impor_Iva5")
            Me.columnImpor_Rec5 = MyBase.Columns("Impor_Rec5")
            Me.columnTotal_Bases = MyBase.Columns("Total_Bases")
            Me.columnTotal_Base_Antes_Dto = MyBase.Columns("Total_Base_Antes_Dto")
            Me.columnTotal_Ivas = MyBase.Columns("Total_Ivas")
            Me.columnTotal_Rec = MyBase.Columns("Total_Rec")
            Me.columnTotal_Factura = MyBase.Columns("Total_Factura")
            Me.columnNombre_Fiscal = MyBase.Columns("Nombre_Fiscal")
            Me.columnNombre_Comercial = MyBase.Columns("Nombre_Comercial")
            Me.columnDireccion1_Cliente = MyBase.Columns("Direccion1_Cliente")
            Me.columnDireccion2_Cliente = MyBase.Columns("Direccion2_Cliente")
            Me.columnCP_Cliente = MyBase.Columns("CP_Cliente")
            Me.columnPoblacion_Cliente = MyBase.Columns("Poblacion_Cliente")
            Me.columnProvincia_Cliente = MyBase.Columns("Provincia_Cliente")
            Me.columnDireccion1_Envio = MyBase.Columns("Direccion1_Envio")
            Me.columnDireccion2_Envio = MyBase.Columns("Direccion2_Envio")
            Me.columnCP_Envio = MyBase.Columns("CP_Envio")
            Me.columnPoblacion_Envio = MyBase.Columns("Poblacion_Envio")
            Me.columnProvincia_Envio = MyBase.Columns("Provincia_Envio")
            Me.columnEMail_Envio = MyBase.Columns("EMail_Envio")
            Me.columnTotal_Punto_Verde = MyBase.Columns("Total_Punto_Verde")
            Me.columnPorcen_Dto = MyBase.Columns("Porcen_Dto")
            Me.columnImporte_Dto = MyBase.Columns("Importe_Dto")
            Me.columnPorcen_Reten_Fiscal = MyBase.Columns("Porcen_Reten_Fiscal")
            Me.columnBase_Reten_Fiscal = MyBase.Columns("Base_Reten_Fiscal")
            Me.columnImporte_Reten_Fiscal = MyBase.Columns("Importe_Reten_Fiscal")
            Me.columnPorcen_Reten_Comercial = MyBase.Columns("Porcen_Reten_Comercial")
            Me.columnBase_Reten_Comercial = MyBase.Columns("Base_Reten_Comercial")
            Me.columnImporte_Reten_Comercial = MyBase.Columns("Importe_Reten_Comercial")
            Me.columnTotal_A_Liquidar = MyBase.Columns("Total_A_Liquidar")
            Me.columnInicio_Cta_IBAN = MyBase.Columns("Inicio_Cta_IBAN")
            Me.columnCuenta_Corriente = MyBase.Columns("Cuenta_Corriente")
            Me.columnCobros_Total_Pagado = MyBase.Columns("Cobros_Total_Pagado")
            Me.columnCobros_Total_Pendiente = MyBase.Columns("Cobros_Total_Pendiente")
            Me.columnTipo_Remesa = MyBase.Columns("Tipo_Remesa")
            Me.columnPorcen_Dto_ProntoPago = MyBase.Columns("Porcen_Dto_ProntoPago")
            Me.columnImporte_Dto_ProntoPago = MyBase.Columns("Importe_Dto_ProntoPago")
            Me.columnPorcen_Financiacion = MyBase.Columns("Porcen_Financiacion")
            Me.columnImporte_Financiacion = MyBase.Columns("Importe_Financiacion")
            Me.columnBase_Dto_ProntoPago = MyBase.Columns("Base_Dto_ProntoPago")
            Me.columnBase_Financiacion = MyBase.Columns("Base_Financiacion")
            Me.columnNif_Cliente = MyBase.Columns("Nif_Cliente")
            Me.columnEnviado_Comunicaciones = MyBase.Columns("Enviado_Comunicaciones")
            Me.columnRecibido_Comunicaciones = MyBase.Columns("Recibido_Comunicaciones")
            Me.columnEs_FraRectificada = MyBase.Columns("Es_FraRectificada")
            Me.columnFra_Rectidicada_Serie = MyBase.Columns("Fra_Rectidicada_Serie")
            Me.columnFra_Rectificada_NumFactura = MyBase.Columns("Fra_Rectificada_NumFactura")
            Me.columnFra_Rectificada_Fecha = MyBase.Columns("Fra_Rectificada_Fecha")
            Me.columnFra_Rectificada_Importe = MyBase.Columns("Fra_Rectificada_Importe")
            Me.columnFra_Rectificada_Concepto1 = MyBase.Columns("Fra_Rectificada_Concepto1")
            Me.columnFra_Rectificada_Concepto2 = MyBase.Columns("Fra_Rectificada_Concepto2")
            Me.columnFra_Rectificada_Concepto3 = MyBase.Columns("Fra_Rectificada_Concepto3")
            Me.columnDelegacion = MyBase.Columns("Delegacion")
            Me.columnNombre_Delegacion = MyBase.Columns("Nombre_Delegacion")
            Me.columnDireccion1_Delegacion = MyBase.Columns("Direccion1_Delegacion")
            Me.columnDireccion2_Delegacion = MyBase.Columns("Direccion2_Delegacion")
            Me.columnCP_Delegacion = MyBase.Columns("CP_Delegacion")
            Me.columnPoblacion_Delegacion = MyBase.Columns("Poblacion_Delegacion")
            Me.columnProvincia_Delegacion = MyBase.Columns("Provincia_Delegacion")
            Me.columnEMail_Delegacion = MyBase.Columns("EMail_Delegacion")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnTelefonoMovil = MyBase.Columns("TelefonoMovil")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnE_Mail = MyBase.Columns("E_Mail")
            Me.columnTelefono1_Delegacion = MyBase.Columns("Telefono1_Delegacion")
            Me.columnTelefono2_Delegacion = MyBase.Columns("Telefono2_Delegacion")
            Me.columnTelefonoMovil_Delegacion = MyBase.Columns("TelefonoMovil_Delegacion")
            Me.columnFax_Delegacion = MyBase.Columns("Fax_Delegacion")
            Me.columnTelefono1_Envio = MyBase.Columns("Telefono1_Envio")
            Me.columnTelefono2_Envio = MyBase.Columns("Telefono2_Envio")
            Me.columnTelefonoMovil_Envio = MyBase.Columns("TelefonoMovil_Envio")
            Me.columnFax_Envio = MyBase.Columns("Fax_Envio")
            Me.columnTipoDocumento_Cliente = MyBase.Columns("TipoDocumento_Cliente")
            Me.columnControlFiscalIdentificativo = MyBase.Columns("ControlFiscalIdentificativo")
            Me.columnControlFiscalQR = MyBase.Columns("ControlFiscalQR")
            Me.columnControlFiscalIdentificativo1 = MyBase.Columns("ControlFiscalIdentificativo1")
            Me.columnControlFiscalIdentificativo2 = MyBase.Columns("ControlFiscalIdentificativo2")
            Me.columnNum_Impresiones = MyBase.Columns("Num_Impresiones")
            Me.columnEnviado_WebLink = MyBase.Columns("Enviado_WebLink")
            Me.columnCodigoPaisResidencia_Cliente = MyBase.Columns("CodigoPaisResidencia_Cliente")
            Me.columnVendedorNIF = MyBase.Columns("VendedorNIF")
            Me.columnFecha_Sistema = MyBase.Columns("Fecha_Sistema")
            Me.columnFecha_Operacion = MyBase.Columns("Fecha_Operacion")
            Me.columnNombre_Fiscal_Largo = MyBase.Columns("Nombre_Fiscal_Largo")
        End Sub
        
    End Class
    
End Class
