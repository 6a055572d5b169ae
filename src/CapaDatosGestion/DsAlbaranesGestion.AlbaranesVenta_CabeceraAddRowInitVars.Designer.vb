Option Strict Off
Option Explicit On

Partial Public Class DsAlbaranesGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AlbaranesVenta_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesVenta_CabeceraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddAlbaranesVenta_CabeceraRow(ByVal row As AlbaranesVenta_CabeceraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddAlbaranesVenta_CabeceraRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal Representante As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal Cod_Iva1 As Decimal,  _
                    ByVal Porcen_Iva1 As Decimal,  _
                    ByVal Porcen_Rec1 As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Impor_Iva1 As Decimal,  _
                    ByVal Impor_Rec1 As Decimal,  _
                    ByVal Cod_Iva2 As Decimal,  _
                    ByVal Porcen_Iva2 As Decimal,  _
                    ByVal Porcen_Rec2 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Impor_Iva2 As Decimal,  _
                    ByVal Impor_Rec2 As Decimal,  _
                    ByVal Cod_Iva3 As Decimal,  _
                    ByVal Porcen_Iva3 As Decimal,  _
                    ByVal Porcen_Rec3 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Impor_Iva3 As Decimal,  _
                    ByVal Impor_Rec3 As Decimal,  _
                    ByVal Cod_Iva4 As Decimal,  _
                    ByVal Porcen_Iva4 As Decimal,  _
                    ByVal Porcen_Rec4 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Impor_Iva4 As Decimal,  _
                    ByVal Impor_Rec4 As Decimal,  _
                    ByVal Cod_Iva5 As Decimal,  _
                    ByVal Porcen_Iva5 As Decimal,  _
                    ByVal Porcen_Rec5 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Impor_Iva5 As Decimal,  _
                    ByVal Impor_Rec5 As Decimal,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_Ivas As Decimal,  _
                    ByVal Total_Rec As Decimal,  _
                    ByVal Total_Albaran As Decimal,  _
                    ByVal Delegacion As Decimal,  _
                    ByVal Agencia_Transporte As Decimal,  _
                    ByVal Notas_Albaran1 As String,  _
                    ByVal Notas_Albaran2 As String,  _
                    ByVal Notas_Albaran3 As String,  _
                    ByVal Notas_Albaran4 As String,  _
                    ByVal Notas_Albaran5 As String,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Direccion1_Cliente As String,  _
                    ByVal Direccion2_Cliente As String,  _
                    ByVal CP_Cliente As String,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal Provincia_Cliente As String,  _
                    ByVal Nombre_Delegacion As String,  _
                    ByVal Direccion1_Delegacion As String,  _
                    ByVal Direccion2_Delegacion As String,  _
                    ByVal CP_Delegacion As String,  _
                    ByVal Poblacion_Delegacion As String,  _
                    ByVal Provincia_Delegacion As String,  _
                    ByVal EMail_Delegacion As String,  _
                    ByVal Referencia As String,  _
                    ByVal Forma_Envio As String,  _
                    ByVal Num_Bultos As Decimal,  _
                    ByVal Total_Punto_Verde As Decimal,  _
                    ByVal Facturado As Boolean,  _
                    ByVal Serie_Factura As String,  _
                    ByVal Numero_Factura As Decimal,  _
                    ByVal Fecha_Factura As Date,  _
                    ByVal Albaran_NO_Valorado As Boolean,  _
                    ByVal Enviado_Comunicaciones As Boolean,  _
                    ByVal Recibido_Comunicaciones As Boolean,  _
                    ByVal Empleado_TPV As Decimal,  _
                    ByVal Aceptar_Credito_Superado As Boolean,  _
                    ByVal Albaran_Tpv As Decimal,  _
                    ByVal Total_Beneficio_UPC As Decimal,  _
                    ByVal Total_Beneficio_PMC As Decimal,  _
                    ByVal Tarifa_Venta As Decimal,  _
                    ByVal Fra_Rectidicada_Serie As String,  _
                    ByVal Fra_Rectificada_NumFactura As Decimal,  _
                    ByVal Fra_Rectificada_Fecha As Date,  _
                    ByVal Fra_Rectificada_Importe As Decimal,  _
                    ByVal Fra_Rectificada_Concepto1 As String,  _
                    ByVal Fra_Rectificada_Concepto2 As String,  _
                    ByVal Fra_Rectificada_Concepto3 As String,  _
                    ByVal Telefono1 As String,  _
                    ByVal Telefono2 As String,  _
                    ByVal TelefonoMovil As String,  _
                    ByVal Fax As String,  _
                    ByVal E_Mail As String,  _
                    ByVal Telefono1_Delegacion As String,  _
                    ByVal Telefono2_Delegacion As String,  _
                    ByVal TelefonoMovil_Delegacion As String,  _
                    ByVal Fax_Delegacion As String,  _
                    ByVal Enviado_WebLink As Boolean,  _
                    ByVal FechaOperacion_Factura As Date) As AlbaranesVenta_CabeceraRow
            Dim rowAlbaranesVenta_CabeceraRow As AlbaranesVenta_CabeceraRow = CType(Me.NewRow,AlbaranesVenta_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Albaran, Codigo_Cliente, Fecha_Albaran, Representante, Almacen, Forma_Pago, Cod_Iva1, Porcen_Iva1, Porcen_Rec1, Base1, Impor_Iva1, Impor_Rec1, Cod_Iva2, Porcen_Iva2, Porcen_Rec2, Base2, Impor_Iva2, Impor_Rec2, Cod_Iva3, Porcen_Iva3, Porcen_Rec3, Base3, Impor_Iva3, Impor_Rec3, Cod_Iva4, Porcen_Iva4, Porcen_Rec4, Base4, Impor_Iva4, Impor_Rec4, Cod_Iva5, Porcen_Iva5, Porcen_Rec5, Base5, Impor_Iva5, Impor_Rec5, Total_Bases, Total_Ivas, Total_Rec, Total_Albaran, Delegacion, Agencia_Transporte, Notas_Albaran1, Notas_Albaran2, Notas_Albaran3, Notas_Albaran4, Notas_Albaran5, Nombre_Cliente, Direccion1_Cliente, Direccion2_Cliente, CP_Cliente, Poblacion_Cliente, Provincia_Cliente, Nombre_Delegacion, Direccion1_Delegacion, Direccion2_Delegacion, CP_Delegacion, Poblacion_Delegacion, Provincia_Delegacion, EMail_Delegacion, Referencia, Forma_Envio, Num_Bultos, Total_Punto_Verde, Facturado, Serie_Factura, Numero_Factura, Fecha_Factura, Albaran_NO_Valorado, Enviado_Comunicaciones, Recibido_Comunicaciones, Empleado_TPV, Aceptar_Credito_Superado, Albaran_Tpv, Total_Beneficio_UPC, Total_Beneficio_PMC, Tarifa_Venta, Fra_Rectidicada_Serie, Fra_Rectificada_NumFactura, Fra_Rectificada_Fecha, Fra_Rectificada_Importe, Fra_Rectificada_Concepto1, Fra_Rectificada_Concepto2, Fra_Rectificada_Concepto3, Telefono1, Telefono2, TelefonoMovil, Fax, E_Mail, Telefono1_Delegacion, Telefono2_Delegacion, TelefonoMovil_Delegacion, Fax_Delegacion, Enviado_WebLink, FechaOperacion_Factura}
            rowAlbaranesVenta_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAlbaranesVenta_CabeceraRow)
            Return rowAlbaranesVenta_CabeceraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNum_Albaran(ByVal Serie As String, ByVal Num_Albaran As Decimal) As AlbaranesVenta_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Serie, Num_Albaran}),AlbaranesVenta_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AlbaranesVenta_CabeceraDataTable = CType(MyBase.Clone,AlbaranesVenta_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AlbaranesVenta_CabeceraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnFecha_Albaran = MyBase.Columns("Fecha_Albaran")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnCod_Iva1 = MyBase.Columns("Cod_Iva1")
            Me.columnPorcen_Iva1 = MyBase.Columns("Porcen_Iva1")
            Me.columnPorcen_Rec1 = MyBase.Columns("Porcen_Rec1")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnImpor_Iva1 = MyBase.Columns("Impor_Iva1")
            Me.columnImpor_Rec1 = MyBase.Columns("Impor_Rec1")
            Me.columnCod_Iva2 = MyBase.Columns("Cod_Iva2")
            Me.columnPorcen_Iva2 = MyBase.Columns("Porcen_Iva2")
            Me.columnPorcen_Rec2 = MyBase.Columns("Porcen_Rec2")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnImpor_Iva2 = MyBase.Columns("Impor_Iva2")
            Me.columnImpor_Rec2 = MyBase.Columns("Impor_Rec2")
            Me.columnCod_Iva3 = MyBase.Columns("Cod_Iva3")
            Me.columnPorcen_Iva3 = MyBase.Columns("Porcen_Iva3")
            Me.columnPorcen_Rec3 = MyBase.Columns("Porcen_Rec3")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnImpor_Iva3 = MyBase.Columns("Impor_Iva3")
            Me.columnImpor_Rec3 = MyBase.Columns("Impor_Rec3")
            Me.columnCod_Iva4 = MyBase.Columns("Cod_Iva4")
            Me.columnPorcen_Iva4 = MyBase.Columns("Porcen_Iva4")
            Me.columnPorcen_Rec4 = MyBase.Columns("Porcen_Rec4")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnImpor_Iva4 = MyBase.Columns("Impor_Iva4")
            Me.columnImpor_Rec4 = MyBase.Columns("Impor_Rec4")
            Me.columnCod_Iva5 = MyBase.Columns("Cod_Iva5")
            Me.columnPorcen_Iva5 = MyBase.Columns("Porcen_Iva5")
            Me.columnPorcen_Rec5 = MyBase.Columns("Porcen_Rec5")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnImpor_Iva5 = MyBase.Columns("Impor_Iva5")
            Me.columnImpor_Rec5 = MyBase.Columns("Impor_Rec5")
            Me.columnTotal_Bases = MyBase.Columns("Total_Bases")
            Me.columnTotal_Ivas = MyBase.Columns("Total_Ivas")
            Me.columnTotal_Rec = MyBase.Columns("Total_Rec")
            Me.columnTotal_Albaran = MyBase.Columns("Total_Albaran")
            Me.columnDelegacion = MyBase.Columns("Delegacion")
            Me.columnAgencia_Transporte = MyBase.Columns("Agencia_Transporte")
            Me.columnNotas_Albaran1 = MyBase.Columns("Notas_Albaran1")
            Me.columnNotas_Albaran2 = MyBase.Columns("Notas_Albaran2")
            Me.columnNotas_Albaran3 = MyBase.Columns("Notas_Albaran3")
            Me.columnNotas_Albaran4 = MyBase.Columns("Notas_Albaran4")
            Me.columnNotas_Albaran5 = MyBase.Columns("Notas_Albaran5")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnDireccion1_Cliente = MyBase.Columns("Direccion1_Cliente")
            Me.columnDireccion2_Cliente = MyBase.Columns("Direccion2_Cliente")
            Me.columnCP_Cliente = MyBase.Columns("CP_Cliente")
            Me.columnPoblacion_Cliente = MyBase.Columns("Poblacion_Cliente")
            Me.columnProvincia_Cliente = MyBase.Columns("Provincia_Cliente")
            Me.columnNombre_Delegacion = MyBase.Columns("Nombre_Delegacion")
            Me.columnDireccion1_Delegacion = MyBase.Columns("Direccion1_Delegacion")
            Me.columnDireccion2_Delegacion = MyBase.Columns("Direccion2_Delegacion")
            Me.columnCP_Delegacion = MyBase.Columns("CP_Delegacion")
            Me.columnPoblacion_Delegacion = MyBase.Columns("Poblacion_Delegacion")
            Me.columnProvincia_Delegacion = MyBase.Columns("Provincia_Delegacion")
            Me.columnEMail_Delegacion = MyBase.Columns("EMail_Delegacion")
            Me.columnReferencia = MyBase.Columns("Referencia")
            Me.columnForma_Envio = MyBase.Columns("Forma_Envio")
            Me.columnNum_Bultos = MyBase.Columns("Num_Bultos")
            Me.columnTotal_Punto_Verde = MyBase.Columns("Total_Punto_Verde")
            Me.columnFacturado = MyBase.Columns("Facturado")
            Me.columnSerie_Factura = MyBase.Columns("Serie_Factura")
            Me.columnNumero_Factura = MyBase.Columns("Numero_Factura")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnAlbaran_NO_Valorado = MyBase.Columns("Albaran_NO_Valorado")
            Me.columnEnviado_Comunicaciones = MyBase.Columns("Enviado_Comunicaciones")
            Me.columnRecibido_Comunicaciones = MyBase.Columns("Recibido_Comunicaciones")
            Me.columnEmpleado_TPV = MyBase.Columns("Empleado_TPV")
            Me.columnAceptar_Credito_Superado = MyBase.Columns("Aceptar_Credito_Superado")
            Me.columnAlbaran_Tpv = MyBase.Columns("Albaran_Tpv")
            Me.columnTotal_Beneficio_UPC = MyBase.Columns("Total_Beneficio_UPC")
            Me.columnTotal_Beneficio_PMC = MyBase.Columns("Total_Beneficio_PMC")
            Me.columnTarifa_Venta = MyBase.Columns("Tarifa_Venta")
            Me.columnFra_Rectidicada_Serie = MyBase.Columns("Fra_Rectidicada_Serie")
            Me.columnFra_Rectificada_NumFactura = MyBase.Columns("Fra_Rectificada_NumFactura")
            Me.columnFra_Rectificada_Fecha = MyBase.Columns("Fra_Rectificada_Fecha")
            Me.columnFra_Rectificada_Importe = MyBase.Columns("Fra_Rectificada_Importe")
            Me.columnFra_Rectificada_Concepto1 = MyBase.Columns("Fra_Rectificada_Concepto1")
            Me.columnFra_Rectificada_Concepto2 = MyBase.Columns("Fra_Rectificada_Concepto2")
            Me.columnFra_Rectificada_Concepto3 = MyBase.Columns("Fra_Rectificada_Concepto3")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnTelefonoMovil = MyBase.Columns("TelefonoMovil")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnE_Mail = MyBase.Columns("E_Mail")
            Me.columnTelefono1_Delegacion = MyBase.Columns("Telefono1_Delegacion")
            Me.columnTelefono2_Delegacion = MyBase.Columns("Telefono2_Delegacion")
            Me.columnTelefonoMovil_Delegacion = MyBase.Columns("TelefonoMovil_Delegacion")
            Me.columnFax_Delegacion = MyBase.Columns("Fax_Delegacion")
            Me.columnEnviado_WebLink = MyBase.Columns("Enviado_WebLink")
            Me.columnFechaOperacion_Factura = MyBase.Columns("FechaOperacion_Factura")
        End Sub
        
    End Class
    
End Class
