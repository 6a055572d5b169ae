Partial Public Class DsClientes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre_Fiscal = New Global.System.Data.DataColumn("Nombre_Fiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal)
            Me.columnNombre_Comercial = New Global.System.Data.DataColumn("Nombre_Comercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Comercial)
            Me.columnAlias = New Global.System.Data.DataColumn("Alias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnAlias.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "AliasColumn")
            Me.columnAlias.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnAlias")
            Me.columnAlias.ExtendedProperties.Add("Generator_UserColumnName", "Alias")
            MyBase.Columns.Add(Me.columnAlias)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCodigo_Postal = New Global.System.Data.DataColumn("Codigo_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnTel_Fijo = New Global.System.Data.DataColumn("Tel_Fijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Fijo)
            Me.columnTel_Movil = New Global.System.Data.DataColumn("Tel_Movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Movil)
            Me.columnNif = New Global.System.Data.DataColumn("Nif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif)
            Me.columnE_Mail = New Global.System.Data.DataColumn("E_Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mail)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnDescuento = New Global.System.Data.DataColumn("Descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento)
            Me.columnCliente_Habitual = New Global.System.Data.DataColumn("Cliente_Habitual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Habitual)
            Me.columnTipo_Precio = New Global.System.Data.DataColumn("Tipo_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnRecargo_Equiv = New Global.System.Data.DataColumn("Recargo_Equiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo_Equiv)
            Me.columnDia_Pago1 = New Global.System.Data.DataColumn("Dia_Pago1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDia_Pago1)
            Me.columnDia_Pago2 = New Global.System.Data.DataColumn("Dia_Pago2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDia_Pago2)
            Me.columnCuenta_Corriente = New Global.System.Data.DataColumn("Cuenta_Corriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_Corriente)
            Me.columnCredito = New Global.System.Data.DataColumn("Credito", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredito)
            Me.columnFacturar_Desde_Tpv_Que_Hacer = New Global.System.Data.DataColumn("Facturar_Desde_Tpv_Que_Hacer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturar_Desde_Tpv_Que_Hacer)
            Me.columnTerminal_Facturar = New Global.System.Data.DataColumn("Terminal_Facturar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Facturar)
            Me.columnPedir_Cobro_Facturar_Tpv = New Global.System.Data.DataColumn("Pedir_Cobro_Facturar_Tpv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedir_Cobro_Facturar_Tpv)
            Me.columnImp_Pendiente_Cobrar = New Global.System.Data.DataColumn("Imp_Pendiente_Cobrar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp_Pendiente_Cobrar)
            Me.columnImp_Pendiente_Facturar = New Global.System.Data.DataColumn("Imp_Pendiente_Facturar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp_Pendiente_Facturar)
            Me.columnTotal_Credito_Pendiente = New Global.System.Data.DataColumn("Total_Credito_Pendiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Credito_Pendiente)
            Me.columnImp_Max_Credito = New Global.System.Data.DataColumn("Imp_Max_Credito", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp_Max_Credito)
            Me.columnAvisar_Credito_Superado = New Global.System.Data.DataColumn("Avisar_Credito_Superado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisar_Credito_Superado)
            Me.columnNo_Pend_Si_Credito_Superado = New Global.System.Data.DataColumn("No_Pend_Si_Credito_Superado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Pend_Si_Credito_Superado)
            Me.columnEmitir_Fra_Por_Empleado = New Global.System.Data.DataColumn("Emitir_Fra_Por_Empleado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmitir_Fra_Por_Empleado)
            Me.columnCuenta_PGC = New Global.System.Data.DataColumn("Cuenta_PGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC)
            Me.columnFecha_Alta = New Global.System.Data.DataColumn("Fecha_Alta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Alta)
            Me.columnDireccion2 = New Global.System.Data.DataColumn("Direccion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnDireccion1_Envio = New Global.System.Data.DataColumn("Direccion1_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion1_Envio)
            Me.columnDireccion2_Envio = New Global.System.Data.DataColumn("Direccion2_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2_Envio)
            Me.columnCodigo_Postal_Envio = New Global.System.Data.DataColumn("Codigo_Postal_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal_Envio)
            Me.columnPoblacion_Envio = New Global.System.Data.DataColumn("Poblacion_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Envio)
            Me.columnProvincia_Envio = New Global.System.Data.DataColumn("Provincia_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Envio)
            Me.columnTelefono1_Envio = New Global.System.Data.DataColumn("Telefono1_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1_Envio)
            Me.columnTelefono2_Envio = New Global.System.Data.DataColumn("Telefono2_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2_Envio)
            Me.columnFax_Envio = New Global.System.Data.DataColumn("Fax_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_Envio)
            Me.columnEMail_Envio = New Global.System.Data.DataColumn("EMail_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail_Envio)
            Me.columnForma_Envio = New Global.System.Data.DataColumn("Forma_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Envio)
            Me.columnCodigo_Agencia_Transporte = New Global.System.Data.DataColumn("Codigo_Agencia_Transporte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Agencia_Transporte)
            Me.columnRetencion = New Global.System.Data.DataColumn("Retencion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencion)
            Me.columnPorcen_Retencion = New Global.System.Data.DataColumn("Porcen_Retencion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Retencion)
            Me.columnNum_Copias_Fra = New Global.System.Data.DataColumn("Num_Copias_Fra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Copias_Fra)
            Me.columnImporte_Pendiente_Pedidos = New Global.System.Data.DataColumn("Importe_Pendiente_Pedidos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Pendiente_Pedidos)
            Me.columnImporte_Pendiente_Albaranes = New Global.System.Data.DataColumn("Importe_Pendiente_Albaranes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Pendiente_Albaranes)
            Me.columnImporte_Pendiente_Facturas = New Global.System.Data.DataColumn("Importe_Pendiente_Facturas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Pendiente_Facturas)
            Me.columnTotal_Credito_Disponible = New Global.System.Data.DataColumn("Total_Credito_Disponible", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Credito_Disponible)
            Me.columnBloquear_Si_Credito_Superado = New Global.System.Data.DataColumn("Bloquear_Si_Credito_Superado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloquear_Si_Credito_Superado)
            Me.columnInicio_Cta_IBAN = New Global.System.Data.DataColumn("Inicio_Cta_IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInicio_Cta_IBAN)
            Me.columnNombre_Banco = New Global.System.Data.DataColumn("Nombre_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Banco)
            Me.columnDireccion_Banco = New Global.System.Data.DataColumn("Direccion_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Banco)
            Me.columnPoblacion_Banco = New Global.System.Data.DataColumn("Poblacion_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Banco)
            Me.columnTelefono_Banco = New Global.System.Data.DataColumn("Telefono_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono_Banco)
            Me.columnEMail_Banco = New Global.System.Data.DataColumn("EMail_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail_Banco)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.columnPorcen_Comision = New Global.System.Data.DataColumn("Porcen_Comision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Comision)
            Me.columnZona = New Global.System.Data.DataColumn("Zona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZona)
            Me.columnBloquear_Ventas = New Global.System.Data.DataColumn("Bloquear_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloquear_Ventas)
            Me.columnMotivo_Bloqueo = New Global.System.Data.DataColumn("Motivo_Bloqueo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo_Bloqueo)
            Me.columnFecha_Inicio_Bloqueo = New Global.System.Data.DataColumn("Fecha_Inicio_Bloqueo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicio_Bloqueo)
            Me.columnFecha_Final_Bloqueo = New Global.System.Data.DataColumn("Fecha_Final_Bloqueo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final_Bloqueo)
            Me.columnUna_Fra_Por_Albaran = New Global.System.Data.DataColumn("Una_Fra_Por_Albaran", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUna_Fra_Por_Albaran)
            Me.columnMinimo_A_Facturar = New Global.System.Data.DataColumn("Minimo_A_Facturar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimo_A_Facturar)
            Me.columnFecha_Inicio_Vacaciones1 = New Global.System.Data.DataColumn("Fecha_Inicio_Vacaciones1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicio_Vacaciones1)
            Me.columnFecha_Inicio_Vacaciones2 = New Global.System.Data.DataColumn("Fecha_Inicio_Vacaciones2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicio_Vacaciones2)
            Me.columnFecha_Inicio_Vacaciones3 = New Global.System.Data.DataColumn("Fecha_Inicio_Vacaciones3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicio_Vacaciones3)
            Me.columnFecha_Inicio_Vacaciones4 = New Global.System.Data.DataColumn("Fecha_Inicio_Vacaciones4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicio_Vacaciones4)
            Me.columnFecha_Final_Vacaciones1 = New Global.System.Data.DataColumn("Fecha_Final_Vacaciones1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final_Vacaciones1)
            Me.columnFecha_Final_Vacaciones2 = New Global.System.Data.DataColumn("Fecha_Final_Vacaciones2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final_Vacaciones2)
            Me.columnFecha_Final_Vacaciones3 = New Global.System.Data.DataColumn("Fecha_Final_Vacaciones3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final_Vacaciones3)
            Me.columnFecha_Final_Vacaciones4 = New Global.System.Data.DataColumn("Fecha_Final_Vacaciones4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final_Vacaciones4)
            Me.columnFecha_Vto_Vacaciones1 = New Global.System.Data.DataColumn("Fecha_Vto_Vacaciones1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto_Vacaciones1)
            Me.columnFecha_Vto_Vacaciones2 = New Global.System.Data.DataColumn("Fecha_Vto_Vacaciones2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto_Vacaciones2)
            Me.columnFecha_Vto_Vacaciones3 = New Global.System.Data.DataColumn("Fecha_Vto_Vacaciones3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto_Vacaciones3)
            Me.columnFecha_Vto_Vacaciones4 = New Global.System.Data.DataColumn("Fecha_Vto_Vacaciones4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto_Vacaciones4)
            Me.columnDias_Vto_Vacaciones1 = New Global.System.Data.DataColumn("Dias_Vto_Vacaciones1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias_Vto_Vacaciones1)
            Me.columnDias_Vto_Vacaciones2 = New Global.System.Data.DataColumn("Dias_Vto_Vacaciones2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias_Vto_Vacaciones2)
            Me.columnDias_Vto_Vacaciones3 = New Global.System.Data.DataColumn("Dias_Vto_Vacaciones3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias_Vto_Vacaciones3)
            Me.columnDias_Vto_Vacaciones4 = New Global.System.Data.DataColumn("Dias_Vto_Vacaciones4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias_Vto_Vacaciones4)
            Me.columnEn_Vacaciones_No_Pedidos = New Global.System.Data.DataColumn("En_Vacaciones_No_Pedidos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEn_Vacaciones_No_Pedidos)
            Me.columnEn_Vacaciones_No_Albaranes = New Global.System.Data.DataColumn("En_Vacaciones_No_Albaranes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEn_Vacaciones_No_Albaranes)
            Me.columnEn_Vacaciones_No_Facturas = New Global.System.Data.DataColumn("En_Vacaciones_No_Facturas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEn_Vacaciones_No_Facturas)
            Me.columnResponsable_Trazabilidad = New Global.System.Data.DataColumn("Responsable_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable_Trazabilidad)
            Me.columnDireccion_Trazabilidad = New Global.System.Data.DataColumn("Direccion_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Trazabilidad)
            Me.columnCodigo_Postal_Trazabilidad = New Global.System.Data.DataColumn("Codigo_Postal_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal_Trazabilidad)
            Me.columnPoblacion_Trazabilidad = New Global.System.Data.DataColumn("Poblacion_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Trazabilidad)
            Me.columnTelefono1_Trazabilidad = New Global.System.Data.DataColumn("Telefono1_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1_Trazabilidad)
            Me.columnTelefono2_Trazabilidad = New Global.System.Data.DataColumn("Telefono2_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2_Trazabilidad)
            Me.columnEMail_Trazabilidad = New Global.System.Data.DataColumn("EMail_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail_Trazabilidad)
            Me.columnCodigo_Iva = New Global.System.Data.DataColumn("Codigo_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Iva)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnNoEnviar_Documentacion_Email = New Global.System.Data.DataColumn("NoEnviar_Documentacion_Email", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoEnviar_Documentacion_Email)
            Me.columnPersona_QueEfectua_BloqueoVentas = New Global.System.Data.DataColumn("Persona_QueEfectua_BloqueoVentas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersona_QueEfectua_BloqueoVentas)
            Me.columnPorcen_Retencion_Comercial = New Global.System.Data.DataColumn("Porcen_Retencion_Comercial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Retencion_Comercial)
            Me.columnUnaFra_Por_Delegacion = New Global.System.Data.DataColumn("UnaFra_Por_Delegacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnaFra_Por_Delegacion)
            Me.columnUsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion = New Global.System.Data.DataColumn("UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion)
            Me.columnTipo_Cliente = New Global.System.Data.DataColumn("Tipo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Cliente)
            Me.columnTpv_QueTarifaAplicar = New Global.System.Data.DataColumn("Tpv_QueTarifaAplicar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpv_QueTarifaAplicar)
            Me.columnRiesgoEnEmpresaDeCredito = New Global.System.Data.DataColumn("RiesgoEnEmpresaDeCredito", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiesgoEnEmpresaDeCredito)
            Me.columnTipo_Remesa = New Global.System.Data.DataColumn("Tipo_Remesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Remesa)
            Me.columnAplicar_Tarifa_En_Venta = New Global.System.Data.DataColumn("Aplicar_Tarifa_En_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_Tarifa_En_Venta)
            Me.columnAlbaranes_No_Valorados = New Global.System.Data.DataColumn("Albaranes_No_Valorados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaranes_No_Valorados)
            Me.columnCliente_Modificado = New Global.System.Data.DataColumn("Cliente_Modificado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Modificado)
            Me.columnAplicar_Ofertas_En_TPV = New Global.System.Data.DataColumn("Aplicar_Ofertas_En_TPV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_Ofertas_En_TPV)
            Me.columnTarifa_Cliente = New Global.System.Data.DataColumn("Tarifa_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifa_Cliente)
            Me.columnSerie_Venta_Tpv = New Global.System.Data.DataColumn("Serie_Venta_Tpv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Venta_Tpv)
            Me.columnOpcion_Documentos_Tpv = New Global.System.Data.DataColumn("Opcion_Documentos_Tpv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpcion_Documentos_Tpv)
            Me.columnRelaciones_Publicas = New Global.System.Data.DataColumn("Relaciones_Publicas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelaciones_Publicas)
            Me.columnClienteDePago_EnTicketsPendientes = New Global.System.Data.DataColumn("ClienteDePago_EnTicketsPendientes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteDePago_EnTicketsPendientes)
            Me.columnRuta_Foto = New Global.System.Data.DataColumn("Ruta_Foto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Foto)
            Me.columnFecha_Nacimiento = New Global.System.Data.DataColumn("Fecha_Nacimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Nacimiento)
            Me.columnHombre_Mujer = New Global.System.Data.DataColumn("Hombre_Mujer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHombre_Mujer)
            Me.columnRecordatorio_Fecha1 = New Global.System.Data.DataColumn("Recordatorio_Fecha1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_Fecha1)
            Me.columnRecordatorio_Fecha2 = New Global.System.Data.DataColumn("Recordatorio_Fecha2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_Fecha2)
            Me.columnRecordatorio_Fecha3 = New Global.System.Data.DataColumn("Recordatorio_Fecha3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_Fecha3)
            Me.columnRecordatorio_Descripcion1 = New Global.System.Data.DataColumn("Recordatorio_Descripcion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_Descripcion1)
            Me.columnRecordatorio_Descripcion2 = New Global.System.Data.DataColumn("Recordatorio_Descripcion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_Descripcion2)
            Me.columnRecordatorio_Descripcion3 = New Global.System.Data.DataColumn("Recordatorio_Descripcion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_Descripcion3)
            Me.columnRecordatorio_Dia1 = New Global.System.Data.DataColumn("Recordatorio_Dia1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_Dia1)
            Me.columnRecordatorio_Dia2 = New Global.System.Data.DataColumn("Recordatorio_Dia2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_Dia2)
            Me.columnRecordatorio_Dia3 = New Global.System.Data.DataColumn("Recordatorio_Dia3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_Dia3)
            Me.columnRecordatorio_DescDia1 = New Global.System.Data.DataColumn("Recordatorio_DescDia1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_DescDia1)
            Me.columnRecordatorio_DescDia2 = New Global.System.Data.DataColumn("Recordatorio_DescDia2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_DescDia2)
            Me.columnRecordatorio_DescDia3 = New Global.System.Data.DataColumn("Recordatorio_DescDia3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_DescDia3)
            Me.columnRecordatorio_DiaMes1 = New Global.System.Data.DataColumn("Recordatorio_DiaMes1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_DiaMes1)
            Me.columnRecordatorio_DiaMes2 = New Global.System.Data.DataColumn("Recordatorio_DiaMes2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_DiaMes2)
            Me.columnRecordatorio_DiaMes3 = New Global.System.Data.DataColumn("Recordatorio_DiaMes3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_DiaMes3)
            Me.columnRecordatorio_DiaMes4 = New Global.System.Data.DataColumn("Recordatorio_DiaMes4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_DiaMes4)
            Me.columnRecordatorio_DiaMes5 = New Global.System.Data.DataColumn("Recordatorio_DiaMes5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_DiaMes5)
            Me.columnRecordatorio_DiaMes6 = New Global.System.Data.DataColumn("Recordatorio_DiaMes6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_DiaMes6)
            Me.columnRecordatorio_DescDiaMes1 = New Global.System.Data.DataColumn("Recordatorio_DescDiaMes1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_DescDiaMes1)
            Me.columnRecordatorio_DescDiaMes2 = New Global.System.Data.DataColumn("Recordatorio_DescDiaMes2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_DescDiaMes2)
            Me.columnRecordatorio_DescDiaMes3 = New Global.System.Data.DataColumn("Recordatorio_DescDiaMes3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordatorio_DescDiaMes3)
            Me.columnFicha_Entrada1 = New Global.System.Data.DataColumn("Ficha_Entrada1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicha_Entrada1)
            Me.columnFicha_Entrada2 = New Global.System.Data.DataColumn("Ficha_Entrada2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicha_Entrada2)
            Me.columnFicha_Entrada3 = New Global.System.Data.DataColumn("Ficha_Entrada3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicha_Entrada3)
            Me.columnFicha_Entrada4 = New Global.System.Data.DataColumn("Ficha_Entrada4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicha_Entrada4)
            Me.columnFicha_Entrada5 = New Global.System.Data.DataColumn("Ficha_Entrada5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicha_Entrada5)
            Me.columnEnviar_Email_Publicidad = New Global.System.Data.DataColumn("Enviar_Email_Publicidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviar_Email_Publicidad)
            Me.columnPuntos_Fusion = New Global.System.Data.DataColumn("Puntos_Fusion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Fusion)
            Me.columnFecha_Fusion = New Global.System.Data.DataColumn("Fecha_Fusion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Fusion)
            Me.columnDeshabilitar_Sin_Empleado = New Global.System.Data.DataColumn("Deshabilitar_Sin_Empleado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeshabilitar_Sin_Empleado)
            Me.columnImporte_Cobrado_Albaranes = New Global.System.Data.DataColumn("Importe_Cobrado_Albaranes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Cobrado_Albaranes)
            Me.columnSEPA_BIC = New Global.System.Data.DataColumn("SEPA_BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_BIC)
            Me.columnSEPA_Estado_Recibos = New Global.System.Data.DataColumn("SEPA_Estado_Recibos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Estado_Recibos)
            Me.columnSEPA_IBAM_Anterior = New Global.System.Data.DataColumn("SEPA_IBAM_Anterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_IBAM_Anterior)
            Me.columnSEPA_Cta_Corriente_Anterior = New Global.System.Data.DataColumn("SEPA_Cta_Corriente_Anterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Cta_Corriente_Anterior)
            Me.columnSEPA_Notificar_Cambio_Cuenta = New Global.System.Data.DataColumn("SEPA_Notificar_Cambio_Cuenta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Notificar_Cambio_Cuenta)
            Me.columnSEPA_Notificar_cambio_Banco = New Global.System.Data.DataColumn("SEPA_Notificar_cambio_Banco", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Notificar_cambio_Banco)
            Me.columnSEPA_Codigo_Mandato = New Global.System.Data.DataColumn("SEPA_Codigo_Mandato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Codigo_Mandato)
            Me.columnSEPA_Fecha_Mandato = New Global.System.Data.DataColumn("SEPA_Fecha_Mandato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Fecha_Mandato)
            Me.columnSEPA_Comunicar_Ref_Mandato = New Global.System.Data.DataColumn("SEPA_Comunicar_Ref_Mandato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Comunicar_Ref_Mandato)
            Me.columnSEPA_Codigo_Pais = New Global.System.Data.DataColumn("SEPA_Codigo_Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Codigo_Pais)
            Me.columnCodigo_Pulsera = New Global.System.Data.DataColumn("Codigo_Pulsera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Pulsera)
            Me.columnAvisosEnAlbaranes = New Global.System.Data.DataColumn("AvisosEnAlbaranes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisosEnAlbaranes)
            Me.columnCodigo_Calle_SDO = New Global.System.Data.DataColumn("Codigo_Calle_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Calle_SDO)
            Me.columnNumero_SDO = New Global.System.Data.DataColumn("Numero_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_SDO)
            Me.columnCodigo_Calle_Envio_SDO = New Global.System.Data.DataColumn("Codigo_Calle_Envio_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Calle_Envio_SDO)
            Me.columnDireccion_Envio_SDO = New Global.System.Data.DataColumn("Direccion_Envio_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Envio_SDO)
            Me.columnNumero_Envio_SDO = New Global.System.Data.DataColumn("Numero_Envio_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Envio_SDO)
            Me.columnCodigo_Postal_Envio_SDO = New Global.System.Data.DataColumn("Codigo_Postal_Envio_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal_Envio_SDO)
            Me.columnPoblacion_Envio_SDO = New Global.System.Data.DataColumn("Poblacion_Envio_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Envio_SDO)
            Me.columnTel_Fijo_Envio_SDO = New Global.System.Data.DataColumn("Tel_Fijo_Envio_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Fijo_Envio_SDO)
            Me.columnTel_Movil_Envio_SDO = New Global.System.Data.DataColumn("Tel_Movil_Envio_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Movil_Envio_SDO)
            Me.columnEntrega_Cliente_SDO = New Global.System.Data.DataColumn("Entrega_Cliente_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrega_Cliente_SDO)
            Me.columnNota_Ultimo_Pedido1_SDO = New Global.System.Data.DataColumn("Nota_Ultimo_Pedido1_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Ultimo_Pedido1_SDO)
            Me.columnNota_Ultimo_Pedido2_SDO = New Global.System.Data.DataColumn("Nota_Ultimo_Pedido2_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Ultimo_Pedido2_SDO)
            Me.columnNota_Ultimo_Pedido3_SDO = New Global.System.Data.DataColumn("Nota_Ultimo_Pedido3_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Ultimo_Pedido3_SDO)
            Me.columnNota_Ultimo_Pedido4_SDO = New Global.System.Data.DataColumn("Nota_Ultimo_Pedido4_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Ultimo_Pedido4_SDO)
            Me.columnTipo_Ultimo_Consumo_SDO = New Global.System.Data.DataColumn("Tipo_Ultimo_Consumo_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Ultimo_Consumo_SDO)
            Me.columnNumero_Ultimo_Consumo_SDO = New Global.System.Data.DataColumn("Numero_Ultimo_Consumo_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ultimo_Consumo_SDO)
            Me.columnTerminal_Ultimo_Consumo_SDO = New Global.System.Data.DataColumn("Terminal_Ultimo_Consumo_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Ultimo_Consumo_SDO)
            Me.columnFecha_Ultimo_Consumo_SDO = New Global.System.Data.DataColumn("Fecha_Ultimo_Consumo_SDO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Ultimo_Consumo_SDO)
            Me.columnImporte_Ultimo_Consumo_SDO = New Global.System.Data.DataColumn("Importe_Ultimo_Consumo_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Ultimo_Consumo_SDO)
            Me.columnTotal_Ventas_Mes_SDO = New Global.System.Data.DataColumn("Total_Ventas_Mes_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ventas_Mes_SDO)
            Me.columnNumero_Ventas_Mes_SDO = New Global.System.Data.DataColumn("Numero_Ventas_Mes_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ventas_Mes_SDO)
            Me.columnMes_Ventas_SDO = New Global.System.Data.DataColumn("Mes_Ventas_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMes_Ventas_SDO)
            Me.columnTotal_ventas_Anyo_SDO = New Global.System.Data.DataColumn("Total_ventas_Anyo_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_ventas_Anyo_SDO)
            Me.columnNumero_Ventas_Anyo_SDO = New Global.System.Data.DataColumn("Numero_Ventas_Anyo_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ventas_Anyo_SDO)
            Me.columnAnyo_Ventas_SDO = New Global.System.Data.DataColumn("Anyo_Ventas_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnyo_Ventas_SDO)
            Me.columnTotal_Ventas_SDO = New Global.System.Data.DataColumn("Total_Ventas_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ventas_SDO)
            Me.columnNumero_Ventas_SDO = New Global.System.Data.DataColumn("Numero_Ventas_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ventas_SDO)
            Me.columnSerie_Venta_Tpv2 = New Global.System.Data.DataColumn("Serie_Venta_Tpv2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Venta_Tpv2)
            Me.columnSerie_Venta_Tpv3 = New Global.System.Data.DataColumn("Serie_Venta_Tpv3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Venta_Tpv3)
            Me.columnPerfil_Plus = New Global.System.Data.DataColumn("Perfil_Plus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil_Plus)
            Me.columnFecha_CaducidadTarjeta = New Global.System.Data.DataColumn("Fecha_CaducidadTarjeta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_CaducidadTarjeta)
            Me.columnSubTarjeta_Activa = New Global.System.Data.DataColumn("SubTarjeta_Activa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTarjeta_Activa)
            Me.columnCliente_Inactivo = New Global.System.Data.DataColumn("Cliente_Inactivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Inactivo)
            Me.columnMotivo_Cliente_Inactivo = New Global.System.Data.DataColumn("Motivo_Cliente_Inactivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo_Cliente_Inactivo)
            Me.columnNumero_Identificacion_Local_TarjetasPrepago = New Global.System.Data.DataColumn("Numero_Identificacion_Local_TarjetasPrepago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Identificacion_Local_TarjetasPrepago)
            Me.columnTipoDocumento_Cliente = New Global.System.Data.DataColumn("TipoDocumento_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento_Cliente)
            Me.columnCodigoAlternativoCliente = New Global.System.Data.DataColumn("CodigoAlternativoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAlternativoCliente)
            Me.columnSerie_Ultimo_Consumo_SDO = New Global.System.Data.DataColumn("Serie_Ultimo_Consumo_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Ultimo_Consumo_SDO)
            Me.columnCodigoPaisResidencia_Cliente = New Global.System.Data.DataColumn("CodigoPaisResidencia_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPaisResidencia_Cliente)
            Me.columnNombre_Fiscal_Largo = New Global.System.Data.DataColumn("Nombre_Fiscal_Largo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal_Largo)
            Me.columnBloquearCargaTarjetaPrepago_EnVending = New Global.System.Data.DataColumn("BloquearCargaTarjetaPrepago_EnVending", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloquearCargaTarjetaPrepago_EnVending)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnNombre_Fiscal.AllowDBNull = false
            Me.columnNombre_Fiscal.MaxLength = 40
            Me.columnNombre_Comercial.AllowDBNull = false
            Me.columnNombre_Comercial.MaxLength = 40
            Me.columnAlias.AllowDBNull = false
            Me.columnAlias.MaxLength = 40
            Me.columnDireccion.AllowDBNull = false
            Me.columnDireccion.MaxLength = 40
            Me.columnCodigo_Postal.AllowDBNull = false
            Me.columnCodigo_Postal.MaxLength = 10
            Me.columnPoblacion.AllowDBNull = false
            Me.columnPoblacion.MaxLength = 40
            Me.columnProvincia.AllowDBNull = false
            Me.columnProvincia.MaxLength = 40
            Me.columnTel_Fijo.AllowDBNull = false
            Me.columnTel_Fijo.MaxLength = 15
            Me.columnTel_Movil.AllowDBNull = false
            Me.columnTel_Movil.MaxLength = 15
            Me.columnNif.AllowDBNull = false
            Me.columnNif.MaxLength = 15
            Me.columnE_Mail.AllowDBNull = false
            Me.columnE_Mail.MaxLength = 60
            Me.columnObservaciones.AllowDBNull = false
            Me.columnObservaciones.MaxLength = 600
            Me.columnDescuento.AllowDBNull = false
            Me.columnCliente_Habitual.AllowDBNull = false
            Me.columnTipo_Precio.AllowDBNull = false
            Me.columnForma_Pago.AllowDBNull = false
            Me.columnRecargo_Equiv.AllowDBNull = false
            Me.columnDia_Pago1.AllowDBNull = false
            Me.columnDia_Pago2.AllowDBNull = false
            Me.columnCuenta_Corriente.AllowDBNull = false
            Me.columnCuenta_Corriente.MaxLength = 20
            Me.columnCredito.AllowDBNull = false
            Me.columnFacturar_Desde_Tpv_Que_Hacer.AllowDBNull = false
            Me.columnTerminal_Facturar.AllowDBNull = false
            Me.columnPedir_Cobro_Facturar_Tpv.AllowDBNull = false
            Me.columnImp_Pendiente_Cobrar.AllowDBNull = false
            Me.columnImp_Pendiente_Facturar.AllowDBNull = false
            Me.columnTotal_Credito_Pendiente.AllowDBNull = false
            Me.columnImp_Max_Credito.AllowDBNull = false
            Me.columnAvisar_Credito_Superado.AllowDBNull = false
            Me.columnNo_Pend_Si_Credito_Superado.AllowDBNull = false
            Me.columnEmitir_Fra_Por_Empleado.AllowDBNull = false
            Me.columnCuenta_PGC.AllowDBNull = false
            Me.columnCuenta_PGC.MaxLength = 12
            Me.columnFecha_Alta.AllowDBNull = false
            Me.columnDireccion2.AllowDBNull = false
            Me.columnDireccion2.MaxLength = 40
            Me.columnTelefono2.AllowDBNull = false
            Me.columnTelefono2.MaxLength = 15
            Me.columnFax.AllowDBNull = false
            Me.columnFax.MaxLength = 15
            Me.columnWeb.AllowDBNull = false
            Me.columnWeb.MaxLength = 60
            Me.columnDireccion1_Envio.AllowDBNull = false
            Me.columnDireccion1_Envio.MaxLength = 40
            Me.columnDireccion2_Envio.AllowDBNull = false
            Me.columnDireccion2_Envio.MaxLength = 40
            Me.columnCodigo_Postal_Envio.AllowDBNull = false
            Me.columnCodigo_Postal_Envio.MaxLength = 10
            Me.columnPoblacion_Envio.AllowDBNull = false
            Me.columnPoblacion_Envio.MaxLength = 40
            Me.columnProvincia_Envio.AllowDBNull = false
            Me.columnProvincia_Envio.MaxLength = 40
            Me.columnTelefono1_Envio.AllowDBNull = false
            Me.columnTelefono1_Envio.MaxLength = 15
            Me.columnTelefono2_Envio.AllowDBNull = false
            Me.columnTelefono2_Envio.MaxLength = 15
            Me.columnFax_Envio.AllowDBNull = false
            Me.columnFax_Envio.MaxLength = 15
            Me.columnEMail_Envio.AllowDBNull = false
            Me.columnEMail_Envio.MaxLength = 60
            Me.columnForma_Envio.AllowDBNull = false
            Me.columnForma_Envio.MaxLength = 40
            Me.columnCodigo_Agencia_Transporte.AllowDBNull = false
            Me.columnRetencion.AllowDBNull = false
            Me.columnPorcen_Retencion.AllowDBNull = false
            Me.columnNum_Copias_Fra.AllowDBNull = false
            Me.columnImporte_Pendiente_Pedidos.AllowDBNull = false
            Me.columnImporte_Pendiente_Albaranes.AllowDBNull = false
            Me.columnImporte_Pendiente_Facturas.AllowDBNull = false
            Me.columnTotal_Credito_Disponible.AllowDBNull = false
            Me.columnBloquear_Si_Credito_Superado.AllowDBNull = false
            Me.columnInicio_Cta_IBAN.AllowDBNull = false
            Me.columnInicio_Cta_IBAN.MaxLength = 4
            Me.columnNombre_Banco.AllowDBNull = false
            Me.columnNombre_Banco.MaxLength = 40
            Me.columnDireccion_Banco.AllowDBNull = false
            Me.columnDireccion_Banco.MaxLength = 40
            Me.columnPoblacion_Banco.AllowDBNull = false
            Me.columnPoblacion_Banco.MaxLength = 40
            Me.columnTelefono_Banco.AllowDBNull = false
            Me.columnTelefono_Banco.MaxLength = 15
            Me.columnEMail_Banco.AllowDBNull = false
            Me.columnEMail_Banco.MaxLength = 60
            Me.columnRepresentante.AllowDBNull = false
            Me.columnPorcen_Comision.AllowDBNull = false
            Me.columnZona.AllowDBNull = false
            Me.columnBloquear_Ventas.AllowDBNull = false
            Me.columnMotivo_Bloqueo.AllowDBNull = false
            Me.columnMotivo_Bloqueo.MaxLength = 40
            Me.columnFecha_Inicio_Bloqueo.AllowDBNull = false
            Me.columnFecha_Final_Bloqueo.AllowDBNull = false
            Me.columnUna_Fra_Por_Albaran.AllowDBNull = false
            Me.columnMinimo_A_Facturar.AllowDBNull = false
            Me.columnFecha_Inicio_Vacaciones1.AllowDBNull = false
            Me.columnFecha_Inicio_Vacaciones2.AllowDBNull = false
            Me.columnFecha_Inicio_Vacaciones3.AllowDBNull = false
            Me.columnFecha_Inicio_Vacaciones4.AllowDBNull = false
            Me.columnFecha_Final_Vacaciones1.AllowDBNull = false
            Me.columnFecha_Final_Vacaciones2.AllowDBNull = false
            Me.columnFecha_Final_Vacaciones3.AllowDBNull = false
            Me.columnFecha_Final_Vacaciones4.AllowDBNull = false
            Me.columnFecha_Vto_Vacaciones1.AllowDBNull = false
            Me.columnFecha_Vto_Vacaciones2.AllowDBNull = false
            Me.columnFecha_Vto_Vacaciones3.AllowDBNull = false
            Me.columnFecha_Vto_Vacaciones4.AllowDBNull = false
            Me.columnDias_Vto_Vacaciones1.AllowDBNull = false
            Me.columnDias_Vto_Vacaciones2.AllowDBNull = false
            Me.columnDias_Vto_Vacaciones3.AllowDBNull = false
            Me.columnDias_Vto_Vacaciones4.AllowDBNull = false
            Me.columnEn_Vacaciones_No_Pedidos.AllowDBNull = false
            Me.columnEn_Vacaciones_No_Albaranes.AllowDBNull = false
            Me.columnEn_Vacaciones_No_Facturas.AllowDBNull = false
            Me.columnResponsable_Trazabilidad.AllowDBNull = false
            Me.columnResponsable_Trazabilidad.MaxLength = 40
            Me.columnDireccion_Trazabilidad.AllowDBNull = false
            Me.columnDireccion_Trazabilidad.MaxLength = 40
            Me.columnCodigo_Postal_Trazabilidad.AllowDBNull = false
            Me.columnCodigo_Postal_Trazabilidad.MaxLength = 10
            Me.columnPoblacion_Trazabilidad.AllowDBNull = false
            Me.columnPoblacion_Trazabilidad.MaxLength = 40
            Me.columnTelefono1_Trazabilidad.AllowDBNull = false
            Me.columnTelefono1_Trazabilidad.MaxLength = 15
            Me.columnTelefono2_Trazabilidad.AllowDBNull = false
            Me.columnTelefono2_Trazabilidad.MaxLength = 15
            Me.columnEMail_Trazabilidad.AllowDBNull = false
            Me.columnEMail_Trazabilidad.MaxLength = 60
            Me.columnCodigo_Iva.AllowDBNull = false
            Me.columnPais.AllowDBNull = false
            Me.columnPais.MaxLength = 40
            Me.columnNoEnviar_Documentacion_Email.AllowDBNull = false
            Me.columnPersona_QueEfectua_BloqueoVentas.AllowDBNull = false
            Me.columnPersona_QueEfectua_BloqueoVentas.MaxLength = 40
            Me.columnPorcen_Retencion_Comercial.AllowDBNull = false
            Me.columnUnaFra_Por_Delegacion.AllowDBNull = false
            Me.columnUsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion.AllowDBNull = false
            Me.columnTipo_Cliente.AllowDBNull = false
            Me.columnTpv_QueTarifaAplicar.AllowDBNull = false
            Me.columnRiesgoEnEmpresaDeCredito.AllowDBNull = false
            Me.columnTipo_Remesa.AllowDBNull = false
            Me.columnAplicar_Tarifa_En_Venta.AllowDBNull = false
            Me.columnAlbaranes_No_Valorados.AllowDBNull = false
            Me.columnCliente_Modificado.AllowDBNull = false
            Me.columnAplicar_Ofertas_En_TPV.AllowDBNull = false
            Me.columnTarifa_Cliente.AllowDBNull = false
            Me.columnSerie_Venta_Tpv.AllowDBNull = false
            Me.columnSerie_Venta_Tpv.MaxLength = 6
            Me.columnOpcion_Documentos_Tpv.AllowDBNull = false
            Me.columnRelaciones_Publicas.AllowDBNull = false
            Me.columnClienteDePago_EnTicketsPendientes.AllowDBNull = false
            Me.columnRuta_Foto.AllowDBNull = false
            Me.columnRuta_Foto.MaxLength = 60
            Me.columnFecha_Nacimiento.AllowDBNull = false
            Me.columnHombre_Mujer.AllowDBNull = false
            Me.columnRecordatorio_Fecha1.AllowDBNull = false
            Me.columnRecordatorio_Fecha2.AllowDBNull = false
            Me.columnRecordatorio_Fecha3.AllowDBNull = false
            Me.columnRecordatorio_Descripcion1.AllowDBNull = false
            Me.columnRecordatorio_Descripcion1.MaxLength = 40
            Me.columnRecordatorio_Descripcion2.AllowDBNull = false
            Me.columnRecordatorio_Descripcion2.MaxLength = 40
            Me.columnRecordatorio_Descripcion3.AllowDBNull = false
            Me.columnRecordatorio_Descripcion3.MaxLength = 40
            Me.columnRecordatorio_Dia1.AllowDBNull = false
            Me.columnRecordatorio_Dia2.AllowDBNull = false
            Me.columnRecordatorio_Dia3.AllowDBNull = false
            Me.columnRecordatorio_DescDia1.AllowDBNull = false
            Me.columnRecordatorio_DescDia1.MaxLength = 40
            Me.columnRecordatorio_DescDia2.AllowDBNull = false
            Me.columnRecordatorio_DescDia2.MaxLength = 40
            Me.columnRecordatorio_DescDia3.AllowDBNull = false
            Me.columnRecordatorio_DescDia3.MaxLength = 40
            Me.columnRecordatorio_DiaMes1.AllowDBNull = false
            Me.columnRecordatorio_DiaMes2.AllowDBNull = false
            Me.columnRecordatorio_DiaMes3.AllowDBNull = false
            Me.columnRecordatorio_DiaMes4.AllowDBNull = false
            Me.columnRecordatorio_DiaMes5.AllowDBNull = false
            Me.columnRecordatorio_DiaMes6.AllowDBNull = false
            Me.columnRecordatorio_DescDiaMes1.AllowDBNull = false
            Me.columnRecordatorio_DescDiaMes1.MaxLength = 40
            Me.columnRecordatorio_DescDiaMes2.AllowDBNull = false
            Me.columnRecordatorio_DescDiaMes2.MaxLength = 40
            Me.columnRecordatorio_DescDiaMes3.AllowDBNull = false
            Me.columnRecordatorio_DescDiaMes3.MaxLength = 40
            Me.columnFicha_Entrada1.AllowDBNull = false
            Me.columnFicha_Entrada2.AllowDBNull = false
            Me.columnFicha_Entrada3.AllowDBNull = false
            Me.columnFicha_Entrada4.AllowDBNull = false
            Me.columnFicha_Entrada5.AllowDBNull = false
            Me.columnEnviar_Email_Publicidad.AllowDBNull = false
            Me.columnPuntos_Fusion.AllowDBNull = false
            Me.columnFecha_Fusion.AllowDBNull = false
            Me.columnDeshabilitar_Sin_Empleado.AllowDBNull = false
            Me.columnImporte_Cobrado_Albaranes.AllowDBNull = false
            Me.columnSEPA_BIC.AllowDBNull = false
            Me.columnSEPA_BIC.MaxLength = 11
            Me.columnSEPA_Estado_Recibos.AllowDBNull = false
            Me.columnSEPA_IBAM_Anterior.AllowDBNull = false
            Me.columnSEPA_IBAM_Anterior.MaxLength = 4
            Me.columnSEPA_Cta_Corriente_Anterior.AllowDBNull = false
            Me.columnSEPA_Cta_Corriente_Anterior.MaxLength = 20
            Me.columnSEPA_Notificar_Cambio_Cuenta.AllowDBNull = false
            Me.columnSEPA_Notificar_cambio_Banco.AllowDBNull = false
            Me.columnSEPA_Codigo_Mandato.AllowDBNull = false
            Me.columnSEPA_Codigo_Mandato.MaxLength = 35
            Me.columnSEPA_Fecha_Mandato.AllowDBNull = false
            Me.columnSEPA_Comunicar_Ref_Mandato.AllowDBNull = false
            Me.columnSEPA_Codigo_Pais.AllowDBNull = false
            Me.columnSEPA_Codigo_Pais.MaxLength = 2
            Me.columnCodigo_Pulsera.AllowDBNull = false
            Me.columnCodigo_Pulsera.MaxLength = 40
            Me.columnAvisosEnAlbaranes.AllowDBNull = false
            Me.columnAvisosEnAlbaranes.MaxLength = 300
            Me.columnCodigo_Calle_SDO.AllowDBNull = false
            Me.columnNumero_SDO.AllowDBNull = false
            Me.columnNumero_SDO.MaxLength = 20
            Me.columnCodigo_Calle_Envio_SDO.AllowDBNull = false
            Me.columnDireccion_Envio_SDO.AllowDBNull = false
            Me.columnDireccion_Envio_SDO.MaxLength = 40
            Me.columnNumero_Envio_SDO.AllowDBNull = false
            Me.columnNumero_Envio_SDO.MaxLength = 20
            Me.columnCodigo_Postal_Envio_SDO.AllowDBNull = false
            Me.columnCodigo_Postal_Envio_SDO.MaxLength = 10
            Me.columnPoblacion_Envio_SDO.AllowDBNull = false
            Me.columnPoblacion_Envio_SDO.MaxLength = 40
            Me.columnTel_Fijo_Envio_SDO.AllowDBNull = false
            Me.columnTel_Fijo_Envio_SDO.MaxLength = 15
            Me.columnTel_Movil_Envio_SDO.AllowDBNull = false
            Me.columnTel_Movil_Envio_SDO.MaxLength = 15
            Me.columnEntrega_Cliente_SDO.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido1_SDO.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido1_SDO.MaxLength = 35
            Me.columnNota_Ultimo_Pedido2_SDO.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido2_SDO.MaxLength = 35
            Me.columnNota_Ultimo_Pedido3_SDO.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido3_SDO.MaxLength = 35
            Me.columnNota_Ultimo_Pedido4_SDO.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido4_SDO.MaxLength = 35
            Me.columnTipo_Ultimo_Consumo_SDO.AllowDBNull = false
            Me.columnNumero_Ultimo_Consumo_SDO.AllowDBNull = false
            Me.columnTerminal_Ultimo_Consumo_SDO.AllowDBNull = false
            Me.columnFecha_Ultimo_Consumo_SDO.AllowDBNull = false
            Me.columnImporte_Ultimo_Consumo_SDO.AllowDBNull = false
            Me.columnTotal_Ventas_Mes_SDO.AllowDBNull = false
            Me.columnNumero_Ventas_Mes_SDO.AllowDBNull = false
            Me.columnMes_Ventas_SDO.AllowDBNull = false
            Me.columnTotal_ventas_Anyo_SDO.AllowDBNull = false
            Me.columnNumero_Ventas_Anyo_SDO.AllowDBNull = false
            Me.columnAnyo_Ventas_SDO.AllowDBNull = false
            Me.columnTotal_Ventas_SDO.AllowDBNull = false
            Me.columnNumero_Ventas_SDO.AllowDBNull = false
            Me.columnSerie_Venta_Tpv2.AllowDBNull = false
            Me.columnSerie_Venta_Tpv2.MaxLength = 6
            Me.columnSerie_Venta_Tpv3.AllowDBNull = false
            Me.columnSerie_Venta_Tpv3.MaxLength = 6
            Me.columnPerfil_Plus.AllowDBNull = false
            Me.columnFecha_CaducidadTarjeta.AllowDBNull = false
            Me.columnSubTarjeta_Activa.AllowDBNull = false
            Me.columnCliente_Inactivo.AllowDBNull = false
            Me.columnMotivo_Cliente_Inactivo.AllowDBNull = false
            Me.columnMotivo_Cliente_Inactivo.MaxLength = 40
            Me.columnNumero_Identificacion_Local_TarjetasPrepago.AllowDBNull = false
            Me.columnNumero_Identificacion_Local_TarjetasPrepago.MaxLength = 5
            Me.columnTipoDocumento_Cliente.AllowDBNull = false
            Me.columnCodigoAlternativoCliente.AllowDBNull = false
            Me.columnCodigoAlternativoCliente.MaxLength = 40
            Me.columnSerie_Ultimo_Consumo_SDO.AllowDBNull = false
            Me.columnSerie_Ultimo_Consumo_SDO.MaxLength = 10
            Me.columnCodigoPaisResidencia_Cliente.AllowDBNull = false
            Me.columnNombre_Fiscal_Largo.AllowDBNull = false
            Me.columnNombre_Fiscal_Largo.MaxLength = 120
            Me.columnBloquearCargaTarjetaPrepago_EnVending.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
