Partial Public Class DsAlbaranesGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AlbaranesVenta_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesVenta_CabeceraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnFecha_Albaran = New Global.System.Data.DataColumn("Fecha_Albaran", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Albaran)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnCod_Iva1 = New Global.System.Data.DataColumn("Cod_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva1)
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
            Me.columnCod_Iva2 = New Global.System.Data.DataColumn("Cod_Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva2)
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
            Me.columnCod_Iva3 = New Global.System.Data.DataColumn("Cod_Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva3)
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
            Me.columnCod_Iva4 = New Global.System.Data.DataColumn("Cod_Iva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva4)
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
            Me.columnCod_Iva5 = New Global.System.Data.DataColumn("Cod_Iva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva5)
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
            Me.columnTotal_Ivas = New Global.System.Data.DataColumn("Total_Ivas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ivas)
            Me.columnTotal_Rec = New Global.System.Data.DataColumn("Total_Rec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Rec)
            Me.columnTotal_Albaran = New Global.System.Data.DataColumn("Total_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Albaran)
            Me.columnDelegacion = New Global.System.Data.DataColumn("Delegacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelegacion)
            Me.columnAgencia_Transporte = New Global.System.Data.DataColumn("Agencia_Transporte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgencia_Transporte)
            Me.columnNotas_Albaran1 = New Global.System.Data.DataColumn("Notas_Albaran1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran1)
            Me.columnNotas_Albaran2 = New Global.System.Data.DataColumn("Notas_Albaran2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran2)
            Me.columnNotas_Albaran3 = New Global.System.Data.DataColumn("Notas_Albaran3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran3)
            Me.columnNotas_Albaran4 = New Global.System.Data.DataColumn("Notas_Albaran4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran4)
            Me.columnNotas_Albaran5 = New Global.System.Data.DataColumn("Notas_Albaran5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran5)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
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
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.columnForma_Envio = New Global.System.Data.DataColumn("Forma_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Envio)
            Me.columnNum_Bultos = New Global.System.Data.DataColumn("Num_Bultos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Bultos)
            Me.columnTotal_Punto_Verde = New Global.System.Data.DataColumn("Total_Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Punto_Verde)
            Me.columnFacturado = New Global.System.Data.DataColumn("Facturado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturado)
            Me.columnSerie_Factura = New Global.System.Data.DataColumn("Serie_Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Factura)
            Me.columnNumero_Factura = New Global.System.Data.DataColumn("Numero_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Factura)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnAlbaran_NO_Valorado = New Global.System.Data.DataColumn("Albaran_NO_Valorado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaran_NO_Valorado)
            Me.columnEnviado_Comunicaciones = New Global.System.Data.DataColumn("Enviado_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviado_Comunicaciones)
            Me.columnRecibido_Comunicaciones = New Global.System.Data.DataColumn("Recibido_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibido_Comunicaciones)
            Me.columnEmpleado_TPV = New Global.System.Data.DataColumn("Empleado_TPV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_TPV)
            Me.columnAceptar_Credito_Superado = New Global.System.Data.DataColumn("Aceptar_Credito_Superado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAceptar_Credito_Superado)
            Me.columnAlbaran_Tpv = New Global.System.Data.DataColumn("Albaran_Tpv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaran_Tpv)
            Me.columnTotal_Beneficio_UPC = New Global.System.Data.DataColumn("Total_Beneficio_UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Beneficio_UPC)
            Me.columnTotal_Beneficio_PMC = New Global.System.Data.DataColumn("Total_Beneficio_PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Beneficio_PMC)
            Me.columnTarifa_Venta = New Global.System.Data.DataColumn("Tarifa_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifa_Venta)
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
            Me.columnEnviado_WebLink = New Global.System.Data.DataColumn("Enviado_WebLink", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviado_WebLink)
            Me.columnFechaOperacion_Factura = New Global.System.Data.DataColumn("FechaOperacion_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaOperacion_Factura)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNum_Albaran}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 6
            Me.columnNum_Albaran.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnFecha_Albaran.AllowDBNull = false
            Me.columnRepresentante.AllowDBNull = false
            Me.columnAlmacen.AllowDBNull = false
            Me.columnForma_Pago.AllowDBNull = false
            Me.columnCod_Iva1.AllowDBNull = false
            Me.columnPorcen_Iva1.AllowDBNull = false
            Me.columnPorcen_Rec1.AllowDBNull = false
            Me.columnBase1.AllowDBNull = false
            Me.columnImpor_Iva1.AllowDBNull = false
            Me.columnImpor_Rec1.AllowDBNull = false
            Me.columnCod_Iva2.AllowDBNull = false
            Me.columnPorcen_Iva2.AllowDBNull = false
            Me.columnPorcen_Rec2.AllowDBNull = false
            Me.columnBase2.AllowDBNull = false
            Me.columnImpor_Iva2.AllowDBNull = false
            Me.columnImpor_Rec2.AllowDBNull = false
            Me.columnCod_Iva3.AllowDBNull = false
            Me.columnPorcen_Iva3.AllowDBNull = false
            Me.columnPorcen_Rec3.AllowDBNull = false
            Me.columnBase3.AllowDBNull = false
            Me.columnImpor_Iva3.AllowDBNull = false
            Me.columnImpor_Rec3.AllowDBNull = false
            Me.columnCod_Iva4.AllowDBNull = false
            Me.columnPorcen_Iva4.AllowDBNull = false
            Me.columnPorcen_Rec4.AllowDBNull = false
            Me.columnBase4.AllowDBNull = false
            Me.columnImpor_Iva4.AllowDBNull = false
            Me.columnImpor_Rec4.AllowDBNull = false
            Me.columnCod_Iva5.AllowDBNull = false
            Me.columnPorcen_Iva5.AllowDBNull = false
            Me.columnPorcen_Rec5.AllowDBNull = false
            Me.columnBase5.AllowDBNull = false
            Me.columnImpor_Iva5.AllowDBNull = false
            Me.columnImpor_Rec5.AllowDBNull = false
            Me.columnTotal_Bases.AllowDBNull = false
            Me.columnTotal_Ivas.AllowDBNull = false
            Me.columnTotal_Rec.AllowDBNull = false
            Me.columnTotal_Albaran.AllowDBNull = false
            Me.columnDelegacion.AllowDBNull = false
            Me.columnAgencia_Transporte.AllowDBNull = false
            Me.columnNotas_Albaran1.AllowDBNull = false
            Me.columnNotas_Albaran1.MaxLength = 50
            Me.columnNotas_Albaran2.AllowDBNull = false
            Me.columnNotas_Albaran2.MaxLength = 50
            Me.columnNotas_Albaran3.AllowDBNull = false
            Me.columnNotas_Albaran3.MaxLength = 50
            Me.columnNotas_Albaran4.AllowDBNull = false
            Me.columnNotas_Albaran4.MaxLength = 50
            Me.columnNotas_Albaran5.AllowDBNull = false
            Me.columnNotas_Albaran5.MaxLength = 50
            Me.columnNombre_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.MaxLength = 40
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
            Me.columnNombre_Delegacion.AllowDBNull = false
            Me.columnNombre_Delegacion.MaxLength = 40
            Me.columnDireccion1_Delegacion.AllowDBNull = false
            Me.columnDireccion1_Delegacion.MaxLength = 40
            Me.columnDireccion2_Delegacion.AllowDBNull = false
            Me.columnDireccion2_Delegacion.MaxLength = 40
            Me.columnCP_Delegacion.AllowDBNull = false
            Me.columnCP_Delegacion.MaxLength = 10
            Me.columnPoblacion_Delegacion.AllowDBNull = false
            Me.columnPoblacion_Delegacion.MaxLength = 40
            Me.columnProvincia_Delegacion.AllowDBNull = false
            Me.columnProvincia_Delegacion.MaxLength = 40
            Me.columnEMail_Delegacion.AllowDBNull = false
            Me.columnEMail_Delegacion.MaxLength = 60
            Me.columnReferencia.AllowDBNull = false
            Me.columnReferencia.MaxLength = 30
            Me.columnForma_Envio.AllowDBNull = false
            Me.columnForma_Envio.MaxLength = 30
            Me.columnNum_Bultos.AllowDBNull = false
            Me.columnTotal_Punto_Verde.AllowDBNull = false
            Me.columnFacturado.AllowDBNull = false
            Me.columnSerie_Factura.AllowDBNull = false
            Me.columnSerie_Factura.MaxLength = 6
            Me.columnNumero_Factura.AllowDBNull = false
            Me.columnFecha_Factura.AllowDBNull = false
            Me.columnAlbaran_NO_Valorado.AllowDBNull = false
            Me.columnEnviado_Comunicaciones.AllowDBNull = false
            Me.columnRecibido_Comunicaciones.AllowDBNull = false
            Me.columnEmpleado_TPV.AllowDBNull = false
            Me.columnAceptar_Credito_Superado.AllowDBNull = false
            Me.columnAlbaran_Tpv.AllowDBNull = false
            Me.columnTotal_Beneficio_UPC.AllowDBNull = false
            Me.columnTotal_Beneficio_PMC.AllowDBNull = false
            Me.columnTarifa_Venta.AllowDBNull = false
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
            Me.columnEnviado_WebLink.AllowDBNull = false
            Me.columnFechaOperacion_Factura.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAlbaranesVenta_CabeceraRow() As AlbaranesVenta_CabeceraRow
            Return CType(Me.NewRow,AlbaranesVenta_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlbaranesVenta_CabeceraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AlbaranesVenta_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AlbaranesVenta_CabeceraRowChangedEvent) Is Nothing) Then
                RaiseEvent AlbaranesVenta_CabeceraRowChanged(Me, New AlbaranesVenta_CabeceraRowChangeEvent(CType(e.Row,AlbaranesVenta_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AlbaranesVenta_CabeceraRowChangingEvent) Is Nothing) Then
                RaiseEvent AlbaranesVenta_CabeceraRowChanging(Me, New AlbaranesVenta_CabeceraRowChangeEvent(CType(e.Row,AlbaranesVenta_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AlbaranesVenta_CabeceraRowDeletedEvent) Is Nothing) Then
                RaiseEvent AlbaranesVenta_CabeceraRowDeleted(Me, New AlbaranesVenta_CabeceraRowChangeEvent(CType(e.Row,AlbaranesVenta_CabeceraRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
