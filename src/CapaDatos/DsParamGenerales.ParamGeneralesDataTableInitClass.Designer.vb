Partial Public Class DsParamGenerales
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParamGeneralesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParamGeneralesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTipo_Precio_Desglose_Almacen = New Global.System.Data.DataColumn("Tipo_Precio_Desglose_Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Desglose_Almacen)
            Me.columnAbc_Plus = New Global.System.Data.DataColumn("Abc_Plus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbc_Plus)
            Me.columnPlus_Dtos = New Global.System.Data.DataColumn("Plus_Dtos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus_Dtos)
            Me.columnPlus_Empleados = New Global.System.Data.DataColumn("Plus_Empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus_Empleados)
            Me.columnDepartamento_Ventas = New Global.System.Data.DataColumn("Departamento_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Ventas)
            Me.columnDepartamentos_Personal = New Global.System.Data.DataColumn("Departamentos_Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamentos_Personal)
            Me.columnDepartamentos_General = New Global.System.Data.DataColumn("Departamentos_General", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamentos_General)
            Me.columnDepartamentos_Desglosado = New Global.System.Data.DataColumn("Departamentos_Desglosado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamentos_Desglosado)
            Me.columnPlus_Venta = New Global.System.Data.DataColumn("Plus_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus_Venta)
            Me.columnPlus_Personal = New Global.System.Data.DataColumn("Plus_Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus_Personal)
            Me.columnPlus_General = New Global.System.Data.DataColumn("Plus_General", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus_General)
            Me.columnPlus_Depar_Venta = New Global.System.Data.DataColumn("Plus_Depar_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus_Depar_Venta)
            Me.columnPlus_Depar_Personal = New Global.System.Data.DataColumn("Plus_Depar_Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus_Depar_Personal)
            Me.columnPlus_Depar_General = New Global.System.Data.DataColumn("Plus_Depar_General", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus_Depar_General)
            Me.columnPlus_Desglosado = New Global.System.Data.DataColumn("Plus_Desglosado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus_Desglosado)
            Me.columnNombre_Impuesto_Largo = New Global.System.Data.DataColumn("Nombre_Impuesto_Largo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Impuesto_Largo)
            Me.columnNombre_Impuesto_Corto = New Global.System.Data.DataColumn("Nombre_Impuesto_Corto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Impuesto_Corto)
            Me.columnApuntes_Caja = New Global.System.Data.DataColumn("Apuntes_Caja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApuntes_Caja)
            Me.columnTickets_Barra = New Global.System.Data.DataColumn("Tickets_Barra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTickets_Barra)
            Me.columnTickets_Mesas = New Global.System.Data.DataColumn("Tickets_Mesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTickets_Mesas)
            Me.columnFacturas_Albaranes = New Global.System.Data.DataColumn("Facturas_Albaranes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturas_Albaranes)
            Me.columnResumen_Total = New Global.System.Data.DataColumn("Resumen_Total", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResumen_Total)
            Me.columnInfDepar_Ventas = New Global.System.Data.DataColumn("InfDepar_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfDepar_Ventas)
            Me.columnInfDepar_Personal = New Global.System.Data.DataColumn("InfDepar_Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfDepar_Personal)
            Me.columnInfDepar_General = New Global.System.Data.DataColumn("InfDepar_General", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfDepar_General)
            Me.columnInfPlus_Venta = New Global.System.Data.DataColumn("InfPlus_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfPlus_Venta)
            Me.columnInfPlus_Personal = New Global.System.Data.DataColumn("InfPlus_Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfPlus_Personal)
            Me.columnInfPlus_General = New Global.System.Data.DataColumn("InfPlus_General", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfPlus_General)
            Me.columnInfPlus_Depar_Ventas = New Global.System.Data.DataColumn("InfPlus_Depar_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfPlus_Depar_Ventas)
            Me.columnInfPlus_Depar_Personal = New Global.System.Data.DataColumn("InfPlus_Depar_Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfPlus_Depar_Personal)
            Me.columnInfPlus_Depar_General = New Global.System.Data.DataColumn("InfPlus_Depar_General", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfPlus_Depar_General)
            Me.columnHoras = New Global.System.Data.DataColumn("Horas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoras)
            Me.columnDetalle_Horas = New Global.System.Data.DataColumn("Detalle_Horas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetalle_Horas)
            Me.columnArticulos_Horas = New Global.System.Data.DataColumn("Articulos_Horas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulos_Horas)
            Me.columnSeguimiento_Articulo = New Global.System.Data.DataColumn("Seguimiento_Articulo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeguimiento_Articulo)
            Me.columnAnulaciones = New Global.System.Data.DataColumn("Anulaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulaciones)
            Me.columnEmpleados = New Global.System.Data.DataColumn("Empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleados)
            Me.columnResumen_Diario = New Global.System.Data.DataColumn("Resumen_Diario", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResumen_Diario)
            Me.columnTotal_Ventas = New Global.System.Data.DataColumn("Total_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ventas)
            Me.columnArqueo_Caja = New Global.System.Data.DataColumn("Arqueo_Caja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArqueo_Caja)
            Me.columnAbonos = New Global.System.Data.DataColumn("Abonos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbonos)
            Me.columnComisiones = New Global.System.Data.DataColumn("Comisiones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisiones)
            Me.columnComisiones_Plus = New Global.System.Data.DataColumn("Comisiones_Plus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisiones_Plus)
            Me.columnTraspaso_Hotel = New Global.System.Data.DataColumn("Traspaso_Hotel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraspaso_Hotel)
            Me.columnMesas = New Global.System.Data.DataColumn("Mesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesas)
            Me.columnFacturas_Pendientes = New Global.System.Data.DataColumn("Facturas_Pendientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturas_Pendientes)
            Me.columnInvitaciones = New Global.System.Data.DataColumn("Invitaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitaciones)
            Me.columnPersonal = New Global.System.Data.DataColumn("Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal)
            Me.columnPropinas = New Global.System.Data.DataColumn("Propinas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropinas)
            Me.columnInvitaciones_Mesas = New Global.System.Data.DataColumn("Invitaciones_Mesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitaciones_Mesas)
            Me.columnMenus = New Global.System.Data.DataColumn("Menus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenus)
            Me.columnFastFood = New Global.System.Data.DataColumn("FastFood", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastFood)
            Me.columnTickedts_Agrupados = New Global.System.Data.DataColumn("Tickedts_Agrupados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTickedts_Agrupados)
            Me.columnDescuentos = New Global.System.Data.DataColumn("Descuentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuentos)
            Me.columnResumen_Iva = New Global.System.Data.DataColumn("Resumen_Iva", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResumen_Iva)
            Me.columnInfPlus_Empleados = New Global.System.Data.DataColumn("InfPlus_Empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfPlus_Empleados)
            Me.columnPlus_Descuentos = New Global.System.Data.DataColumn("Plus_Descuentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus_Descuentos)
            Me.columnTickets_Empleados = New Global.System.Data.DataColumn("Tickets_Empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTickets_Empleados)
            Me.columnInfAbc_Plus = New Global.System.Data.DataColumn("InfAbc_Plus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfAbc_Plus)
            Me.columnCombinados = New Global.System.Data.DataColumn("Combinados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCombinados)
            Me.columnAgrupacion_Plus = New Global.System.Data.DataColumn("Agrupacion_Plus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgrupacion_Plus)
            Me.columnPacks = New Global.System.Data.DataColumn("Packs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPacks)
            Me.columnInfDepar_Desglosado = New Global.System.Data.DataColumn("InfDepar_Desglosado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfDepar_Desglosado)
            Me.columnInfPlus_Desglosados = New Global.System.Data.DataColumn("InfPlus_Desglosados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfPlus_Desglosados)
            Me.columnDias_Semana = New Global.System.Data.DataColumn("Dias_Semana", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias_Semana)
            Me.columnAnulaciones_Mesas = New Global.System.Data.DataColumn("Anulaciones_Mesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulaciones_Mesas)
            Me.columnCaja_Por_Conceptos = New Global.System.Data.DataColumn("Caja_Por_Conceptos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaja_Por_Conceptos)
            Me.columnAlbaranes = New Global.System.Data.DataColumn("Albaranes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaranes)
            Me.columnCaja_Fra_Detallado = New Global.System.Data.DataColumn("Caja_Fra_Detallado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaja_Fra_Detallado)
            Me.columnTiempo_Apertura_Mesas_Anterior = New Global.System.Data.DataColumn("Tiempo_Apertura_Mesas_Anterior", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiempo_Apertura_Mesas_Anterior)
            Me.columnTiempo_Cierre_Mesas = New Global.System.Data.DataColumn("Tiempo_Cierre_Mesas", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiempo_Cierre_Mesas)
            Me.columnImpresora_Informes = New Global.System.Data.DataColumn("Impresora_Informes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Informes)
            Me.columnImpresora_Cajon = New Global.System.Data.DataColumn("Impresora_Cajon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Cajon)
            Me.columnInformes_Codigo_Desc = New Global.System.Data.DataColumn("Informes_Codigo_Desc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInformes_Codigo_Desc)
            Me.columnHora_Informes = New Global.System.Data.DataColumn("Hora_Informes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Informes)
            Me.columnImpresora_CintaControl = New Global.System.Data.DataColumn("Impresora_CintaControl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_CintaControl)
            Me.columnUsar_ParamGeneral_ParamTerminal = New Global.System.Data.DataColumn("Usar_ParamGeneral_ParamTerminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsar_ParamGeneral_ParamTerminal)
            Me.columnNumero_Cocina = New Global.System.Data.DataColumn("Numero_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Cocina)
            Me.columnDigitos_Numero_Cocina = New Global.System.Data.DataColumn("Digitos_Numero_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigitos_Numero_Cocina)
            Me.columnAgrupacion1 = New Global.System.Data.DataColumn("Agrupacion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgrupacion1)
            Me.columnAgrupacion2 = New Global.System.Data.DataColumn("Agrupacion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgrupacion2)
            Me.columnAgrupacion3 = New Global.System.Data.DataColumn("Agrupacion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgrupacion3)
            Me.columnOmitir_Unid_Act_Almacen = New Global.System.Data.DataColumn("Omitir_Unid_Act_Almacen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOmitir_Unid_Act_Almacen)
            Me.columnTipo_Control_Stock = New Global.System.Data.DataColumn("Tipo_Control_Stock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Control_Stock)
            Me.columnAct_Stock_Recibir_Comunicaciones = New Global.System.Data.DataColumn("Act_Stock_Recibir_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Stock_Recibir_Comunicaciones)
            Me.columnActivar_Fidelizacion = New Global.System.Data.DataColumn("Activar_Fidelizacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Fidelizacion)
            Me.columnFacturas_Rectificativas = New Global.System.Data.DataColumn("Facturas_Rectificativas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturas_Rectificativas)
            Me.columnNum_Comanda_SDO = New Global.System.Data.DataColumn("Num_Comanda_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Comanda_SDO)
            Me.columnTipo_Oferta_SDO = New Global.System.Data.DataColumn("Tipo_Oferta_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Oferta_SDO)
            Me.columnTipo_Precio_Oferta = New Global.System.Data.DataColumn("Tipo_Precio_Oferta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Oferta)
            Me.columnDto_Oferta = New Global.System.Data.DataColumn("Dto_Oferta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Oferta)
            Me.columnAplicar_OfertaSDO_En_Tickets = New Global.System.Data.DataColumn("Aplicar_OfertaSDO_En_Tickets", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_OfertaSDO_En_Tickets)
            Me.columnUsar_DirecTel_En_Comandas_SDO = New Global.System.Data.DataColumn("Usar_DirecTel_En_Comandas_SDO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsar_DirecTel_En_Comandas_SDO)
            Me.columnAl_Cerrar_Dia_Con_Turno = New Global.System.Data.DataColumn("Al_Cerrar_Dia_Con_Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAl_Cerrar_Dia_Con_Turno)
            Me.columnAl_Cerrar_Dia_Sin_Turno = New Global.System.Data.DataColumn("Al_Cerrar_Dia_Sin_Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAl_Cerrar_Dia_Sin_Turno)
            Me.columnPrecio_Mitades_Fastfood = New Global.System.Data.DataColumn("Precio_Mitades_Fastfood", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Mitades_Fastfood)
            Me.columnInicio_Cta_Clientes = New Global.System.Data.DataColumn("Inicio_Cta_Clientes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInicio_Cta_Clientes)
            Me.columnDigitos_Cta_Clientes = New Global.System.Data.DataColumn("Digitos_Cta_Clientes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigitos_Cta_Clientes)
            Me.columnInicio_Cta_Proveedores = New Global.System.Data.DataColumn("Inicio_Cta_Proveedores", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInicio_Cta_Proveedores)
            Me.columnDigitos_Cta_Proveedores = New Global.System.Data.DataColumn("Digitos_Cta_Proveedores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigitos_Cta_Proveedores)
            Me.columnAbonos_Documentos = New Global.System.Data.DataColumn("Abonos_Documentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbonos_Documentos)
            Me.columnActivar_Trazabilidad = New Global.System.Data.DataColumn("Activar_Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Trazabilidad)
            Me.columnPunto_Verde_En_Compras = New Global.System.Data.DataColumn("Punto_Verde_En_Compras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunto_Verde_En_Compras)
            Me.columnPunto_Verde_En_Ventas = New Global.System.Data.DataColumn("Punto_Verde_En_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunto_Verde_En_Ventas)
            Me.columnPrecioCosteBeneficio_PorArticulo_PorAlmacen = New Global.System.Data.DataColumn("PrecioCosteBeneficio_PorArticulo_PorAlmacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosteBeneficio_PorArticulo_PorAlmacen)
            Me.columnPrecioCosteAlbaCompra_PorArticulo_PorAlmacen = New Global.System.Data.DataColumn("PrecioCosteAlbaCompra_PorArticulo_PorAlmacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosteAlbaCompra_PorArticulo_PorAlmacen)
            Me.columnNum_Decimales_Precio_Venta = New Global.System.Data.DataColumn("Num_Decimales_Precio_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Decimales_Precio_Venta)
            Me.columnNum_Decimales_Unidades_Venta = New Global.System.Data.DataColumn("Num_Decimales_Unidades_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Decimales_Unidades_Venta)
            Me.columnControl_Numeracion_Vales = New Global.System.Data.DataColumn("Control_Numeracion_Vales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Numeracion_Vales)
            Me.columnSerieFacturacion_Por_Defecto = New Global.System.Data.DataColumn("SerieFacturacion_Por_Defecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieFacturacion_Por_Defecto)
            Me.columnSerieCompras_Por_Defecto = New Global.System.Data.DataColumn("SerieCompras_Por_Defecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieCompras_Por_Defecto)
            Me.columnPlu_Entregas_Cta_Encargos = New Global.System.Data.DataColumn("Plu_Entregas_Cta_Encargos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlu_Entregas_Cta_Encargos)
            Me.columnActivar_NumerosDeSerie = New Global.System.Data.DataColumn("Activar_NumerosDeSerie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_NumerosDeSerie)
            Me.columnNumero_Consumiciones = New Global.System.Data.DataColumn("Numero_Consumiciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Consumiciones)
            Me.columnTipo_Impresion_Informes = New Global.System.Data.DataColumn("Tipo_Impresion_Informes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Impresion_Informes)
            Me.columnCierreCentralizado_ImpresionDINA4 = New Global.System.Data.DataColumn("CierreCentralizado_ImpresionDINA4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCierreCentralizado_ImpresionDINA4)
            Me.columnCierreCentralizado_ImpresoraInformes = New Global.System.Data.DataColumn("CierreCentralizado_ImpresoraInformes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCierreCentralizado_ImpresoraInformes)
            Me.columnCierreCentralizado_HoraInformes = New Global.System.Data.DataColumn("CierreCentralizado_HoraInformes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCierreCentralizado_HoraInformes)
            Me.columnCierreCentralizado_ListarInformesPor = New Global.System.Data.DataColumn("CierreCentralizado_ListarInformesPor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCierreCentralizado_ListarInformesPor)
            Me.columnEntradas_RelacionesPublicas = New Global.System.Data.DataColumn("Entradas_RelacionesPublicas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradas_RelacionesPublicas)
            Me.columnConsumiciones = New Global.System.Data.DataColumn("Consumiciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumiciones)
            Me.columnSuplementos = New Global.System.Data.DataColumn("Suplementos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplementos)
            Me.columnAperturas_Cajon = New Global.System.Data.DataColumn("Aperturas_Cajon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAperturas_Cajon)
            Me.columnProporciones = New Global.System.Data.DataColumn("Proporciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProporciones)
            Me.columnMargenes = New Global.System.Data.DataColumn("Margenes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMargenes)
            Me.columnDoc_Empleado_Resumido = New Global.System.Data.DataColumn("Doc_Empleado_Resumido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoc_Empleado_Resumido)
            Me.columnOpc_Consumiciones = New Global.System.Data.DataColumn("Opc_Consumiciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpc_Consumiciones)
            Me.columnVisualizar_Coste_EnVenta = New Global.System.Data.DataColumn("Visualizar_Coste_EnVenta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisualizar_Coste_EnVenta)
            Me.columnVisualizar_Beneficio_EnVenta = New Global.System.Data.DataColumn("Visualizar_Beneficio_EnVenta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisualizar_Beneficio_EnVenta)
            Me.columnVisualizar_Unidades_EnComprobacionStock = New Global.System.Data.DataColumn("Visualizar_Unidades_EnComprobacionStock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisualizar_Unidades_EnComprobacionStock)
            Me.columnAvisar_Salida_Handy = New Global.System.Data.DataColumn("Avisar_Salida_Handy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisar_Salida_Handy)
            Me.columnControl_Acceso_Clientes = New Global.System.Data.DataColumn("Control_Acceso_Clientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Acceso_Clientes)
            Me.columnPlus_Productos_Servicios = New Global.System.Data.DataColumn("Plus_Productos_Servicios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus_Productos_Servicios)
            Me.columnExportar_ComprobacionStock = New Global.System.Data.DataColumn("Exportar_ComprobacionStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExportar_ComprobacionStock)
            Me.columnDetalle_PlusTyC = New Global.System.Data.DataColumn("Detalle_PlusTyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetalle_PlusTyC)
            Me.columnPlus_Por_Salones = New Global.System.Data.DataColumn("Plus_Por_Salones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus_Por_Salones)
            Me.columnNum_Plus_por_Salon = New Global.System.Data.DataColumn("Num_Plus_por_Salon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Plus_por_Salon)
            Me.columnNum_AperturasCajon_Detallado = New Global.System.Data.DataColumn("Num_AperturasCajon_Detallado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_AperturasCajon_Detallado)
            Me.columnNum_DiasSemana = New Global.System.Data.DataColumn("Num_DiasSemana", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_DiasSemana)
            Me.columnTotalVentas = New Global.System.Data.DataColumn("TotalVentas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalVentas)
            Me.columnIvaAbonos = New Global.System.Data.DataColumn("IvaAbonos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaAbonos)
            Me.columnActivar_Idioma_Venta_Carta = New Global.System.Data.DataColumn("Activar_Idioma_Venta_Carta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Idioma_Venta_Carta)
            Me.columnIdioma1_Activo = New Global.System.Data.DataColumn("Idioma1_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdioma1_Activo)
            Me.columnDescripcion_Idioma1 = New Global.System.Data.DataColumn("Descripcion_Idioma1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma1)
            Me.columnRuta_Bandera_Idioma1 = New Global.System.Data.DataColumn("Ruta_Bandera_Idioma1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Bandera_Idioma1)
            Me.columnIdioma2_Activo = New Global.System.Data.DataColumn("Idioma2_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdioma2_Activo)
            Me.columnDescripcion_Idioma2 = New Global.System.Data.DataColumn("Descripcion_Idioma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma2)
            Me.columnRuta_Bandera_Idioma2 = New Global.System.Data.DataColumn("Ruta_Bandera_Idioma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Bandera_Idioma2)
            Me.columnIdioma3_Activo = New Global.System.Data.DataColumn("Idioma3_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdioma3_Activo)
            Me.columnDescripcion_Idioma3 = New Global.System.Data.DataColumn("Descripcion_Idioma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma3)
            Me.columnRuta_Bandera_Idioma3 = New Global.System.Data.DataColumn("Ruta_Bandera_Idioma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Bandera_Idioma3)
            Me.columnIdioma4_Activo = New Global.System.Data.DataColumn("Idioma4_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdioma4_Activo)
            Me.columnDescripcion_Idioma4 = New Global.System.Data.DataColumn("Descripcion_Idioma4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma4)
            Me.columnRuta_Bandera_Idioma4 = New Global.System.Data.DataColumn("Ruta_Bandera_Idioma4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Bandera_Idioma4)
            Me.columnCajaTerminales = New Global.System.Data.DataColumn("CajaTerminales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCajaTerminales)
            Me.columnInvitacionesMotivos = New Global.System.Data.DataColumn("InvitacionesMotivos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacionesMotivos)
            Me.columnActivar_Idiomas_EnDocumentos = New Global.System.Data.DataColumn("Activar_Idiomas_EnDocumentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Idiomas_EnDocumentos)
            Me.columnAvisarEnTpv_StockNegativo = New Global.System.Data.DataColumn("AvisarEnTpv_StockNegativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisarEnTpv_StockNegativo)
            Me.columnInvitacionesMotivosAgrupado = New Global.System.Data.DataColumn("InvitacionesMotivosAgrupado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacionesMotivosAgrupado)
            Me.columnProductos_Servicios_Empleados = New Global.System.Data.DataColumn("Productos_Servicios_Empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductos_Servicios_Empleados)
            Me.columnNoSumarImporteEnCaja_ValesRecibidos = New Global.System.Data.DataColumn("NoSumarImporteEnCaja_ValesRecibidos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoSumarImporteEnCaja_ValesRecibidos)
            Me.columnDepartamentos_Empleados = New Global.System.Data.DataColumn("Departamentos_Empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamentos_Empleados)
            Me.columnInfDepartamentos_Empleados = New Global.System.Data.DataColumn("InfDepartamentos_Empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfDepartamentos_Empleados)
            Me.columnDiferenciaPrecios = New Global.System.Data.DataColumn("DiferenciaPrecios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiferenciaPrecios)
            Me.columnOpcion_Buscador = New Global.System.Data.DataColumn("Opcion_Buscador", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpcion_Buscador)
            Me.columnComisiones_Repartidores = New Global.System.Data.DataColumn("Comisiones_Repartidores", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisiones_Repartidores)
            Me.columnComisiones_Plus_Repartidores = New Global.System.Data.DataColumn("Comisiones_Plus_Repartidores", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisiones_Plus_Repartidores)
            Me.columnActivar_Demo_Vending = New Global.System.Data.DataColumn("Activar_Demo_Vending", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Demo_Vending)
            Me.columnMultiCajon = New Global.System.Data.DataColumn("MultiCajon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMultiCajon)
            Me.columnNoVerderBonos_SinClienteAsignado = New Global.System.Data.DataColumn("NoVerderBonos_SinClienteAsignado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoVerderBonos_SinClienteAsignado)
            Me.columnEntradaCiegaAlbaC = New Global.System.Data.DataColumn("EntradaCiegaAlbaC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradaCiegaAlbaC)
            Me.columnPedirFechaEncargosPan = New Global.System.Data.DataColumn("PedirFechaEncargosPan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedirFechaEncargosPan)
            Me.columnUnificarClientesSDO = New Global.System.Data.DataColumn("UnificarClientesSDO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnificarClientesSDO)
            Me.columnActivar_Demo_Jalsavelnda = New Global.System.Data.DataColumn("Activar_Demo_Jalsavelnda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Demo_Jalsavelnda)
            Me.columnDiseno_Reservas_Hosteleria = New Global.System.Data.DataColumn("Diseno_Reservas_Hosteleria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Reservas_Hosteleria)
            Me.columnEnPlus_HeredarColorDepar = New Global.System.Data.DataColumn("EnPlus_HeredarColorDepar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnPlus_HeredarColorDepar)
            Me.columnTraspasos = New Global.System.Data.DataColumn("Traspasos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraspasos)
            Me.columnTraspasos_Mesas = New Global.System.Data.DataColumn("Traspasos_Mesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraspasos_Mesas)
            Me.columnDescripcion_ACuenta = New Global.System.Data.DataColumn("Descripcion_ACuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_ACuenta)
            Me.columnLineasDetalle_CajonAutom = New Global.System.Data.DataColumn("LineasDetalle_CajonAutom", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineasDetalle_CajonAutom)
            Me.columnColor_Tecla_Base = New Global.System.Data.DataColumn("Color_Tecla_Base", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Tecla_Base)
            Me.columnColor_Tecla_Texto = New Global.System.Data.DataColumn("Color_Tecla_Texto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Tecla_Texto)
            Me.columnNoAbrirCaja_SiFechaSiatemaDiferente = New Global.System.Data.DataColumn("NoAbrirCaja_SiFechaSiatemaDiferente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoAbrirCaja_SiFechaSiatemaDiferente)
            Me.columnEmpleadosCierres = New Global.System.Data.DataColumn("EmpleadosCierres", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadosCierres)
            Me.columnPreguntarEnviarEmail_AlCrearCliente_Pel = New Global.System.Data.DataColumn("PreguntarEnviarEmail_AlCrearCliente_Pel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreguntarEnviarEmail_AlCrearCliente_Pel)
            Me.columnDocumentosConComprobante = New Global.System.Data.DataColumn("DocumentosConComprobante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentosConComprobante)
            Me.columnEnSeparacionDeMesas_Tpv = New Global.System.Data.DataColumn("EnSeparacionDeMesas_Tpv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnSeparacionDeMesas_Tpv)
            Me.columnEnDivisionDeMesas_Tpv = New Global.System.Data.DataColumn("EnDivisionDeMesas_Tpv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnDivisionDeMesas_Tpv)
            Me.columnActivarReservas = New Global.System.Data.DataColumn("ActivarReservas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivarReservas)
            Me.columnOpciones_NumeracionInformes = New Global.System.Data.DataColumn("Opciones_NumeracionInformes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpciones_NumeracionInformes)
            Me.columnNumeroReferenciaAnulaciones = New Global.System.Data.DataColumn("NumeroReferenciaAnulaciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroReferenciaAnulaciones)
            Me.columnSincronizacion_NombreMaquinaAgente = New Global.System.Data.DataColumn("Sincronizacion_NombreMaquinaAgente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSincronizacion_NombreMaquinaAgente)
            Me.columnSincronizacion_IPAgenteRemoto = New Global.System.Data.DataColumn("Sincronizacion_IPAgenteRemoto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSincronizacion_IPAgenteRemoto)
            Me.columnSincronizacion_PuertoAgenteRemoto = New Global.System.Data.DataColumn("Sincronizacion_PuertoAgenteRemoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSincronizacion_PuertoAgenteRemoto)
            Me.columnSincronizacion_IDBaseDatos = New Global.System.Data.DataColumn("Sincronizacion_IDBaseDatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSincronizacion_IDBaseDatos)
            Me.columnSincronizacion_Activar = New Global.System.Data.DataColumn("Sincronizacion_Activar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSincronizacion_Activar)
            Me.columnSincronizacion_TokenAcceso = New Global.System.Data.DataColumn("Sincronizacion_TokenAcceso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSincronizacion_TokenAcceso)
            Me.columnSincronizacion_IntervaloEnvio = New Global.System.Data.DataColumn("Sincronizacion_IntervaloEnvio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSincronizacion_IntervaloEnvio)
            Me.columnSincronizacion_IntervaloRecepcion = New Global.System.Data.DataColumn("Sincronizacion_IntervaloRecepcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSincronizacion_IntervaloRecepcion)
            Me.columnSincronizacion_DescripcionBD = New Global.System.Data.DataColumn("Sincronizacion_DescripcionBD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSincronizacion_DescripcionBD)
            Me.columnNumComandaWeblink = New Global.System.Data.DataColumn("NumComandaWeblink", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumComandaWeblink)
            Me.columnControlFiscalActivo = New Global.System.Data.DataColumn("ControlFiscalActivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalActivo)
            Me.columnNuevaNumeracionInformes = New Global.System.Data.DataColumn("NuevaNumeracionInformes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNuevaNumeracionInformes)
            Me.columnABC_PlusDepartamentos = New Global.System.Data.DataColumn("ABC_PlusDepartamentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABC_PlusDepartamentos)
            Me.columnNuevaConfigInformes = New Global.System.Data.DataColumn("NuevaConfigInformes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNuevaConfigInformes)
            Me.columnActivar_Demo_SyleNex = New Global.System.Data.DataColumn("Activar_Demo_SyleNex", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Demo_SyleNex)
            Me.columnImporteMaximoFacturarComanda = New Global.System.Data.DataColumn("ImporteMaximoFacturarComanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteMaximoFacturarComanda)
            Me.columnNoHacerFacturasGestion_SiFechaSistemaDiferente = New Global.System.Data.DataColumn("NoHacerFacturasGestion_SiFechaSistemaDiferente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoHacerFacturasGestion_SiFechaSistemaDiferente)
            Me.columnTipoActualizacionAutomaticaDatosRed = New Global.System.Data.DataColumn("TipoActualizacionAutomaticaDatosRed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoActualizacionAutomaticaDatosRed)
            Me.columnTipoActualizacionDocumentosComu = New Global.System.Data.DataColumn("TipoActualizacionDocumentosComu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoActualizacionDocumentosComu)
            Me.columnControlFiscalTipo = New Global.System.Data.DataColumn("ControlFiscalTipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalTipo)
            Me.columnNIF_EmisorPorDefecto = New Global.System.Data.DataColumn("NIF_EmisorPorDefecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIF_EmisorPorDefecto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnTipo_Precio_Desglose_Almacen.AllowDBNull = false
            Me.columnAbc_Plus.AllowDBNull = false
            Me.columnPlus_Dtos.AllowDBNull = false
            Me.columnPlus_Empleados.AllowDBNull = false
            Me.columnDepartamento_Ventas.AllowDBNull = false
            Me.columnDepartamentos_Personal.AllowDBNull = false
            Me.columnDepartamentos_General.AllowDBNull = false
            Me.columnDepartamentos_Desglosado.AllowDBNull = false
            Me.columnPlus_Venta.AllowDBNull = false
            Me.columnPlus_Personal.AllowDBNull = false
            Me.columnPlus_General.AllowDBNull = false
            Me.columnPlus_Depar_Venta.AllowDBNull = false
            Me.columnPlus_Depar_Personal.AllowDBNull = false
            Me.columnPlus_Depar_General.AllowDBNull = false
            Me.columnPlus_Desglosado.AllowDBNull = false
            Me.columnNombre_Impuesto_Largo.AllowDBNull = false
            Me.columnNombre_Impuesto_Largo.MaxLength = 6
            Me.columnNombre_Impuesto_Corto.AllowDBNull = false
            Me.columnNombre_Impuesto_Corto.MaxLength = 4
            Me.columnApuntes_Caja.AllowDBNull = false
            Me.columnTickets_Barra.AllowDBNull = false
            Me.columnTickets_Mesas.AllowDBNull = false
            Me.columnFacturas_Albaranes.AllowDBNull = false
            Me.columnResumen_Total.AllowDBNull = false
            Me.columnInfDepar_Ventas.AllowDBNull = false
            Me.columnInfDepar_Personal.AllowDBNull = false
            Me.columnInfDepar_General.AllowDBNull = false
            Me.columnInfPlus_Venta.AllowDBNull = false
            Me.columnInfPlus_Personal.AllowDBNull = false
            Me.columnInfPlus_General.AllowDBNull = false
            Me.columnInfPlus_Depar_Ventas.AllowDBNull = false
            Me.columnInfPlus_Depar_Personal.AllowDBNull = false
            Me.columnInfPlus_Depar_General.AllowDBNull = false
            Me.columnHoras.AllowDBNull = false
            Me.columnDetalle_Horas.AllowDBNull = false
            Me.columnArticulos_Horas.AllowDBNull = false
            Me.columnSeguimiento_Articulo.AllowDBNull = false
            Me.columnAnulaciones.AllowDBNull = false
            Me.columnEmpleados.AllowDBNull = false
            Me.columnResumen_Diario.AllowDBNull = false
            Me.columnTotal_Ventas.AllowDBNull = false
            Me.columnArqueo_Caja.AllowDBNull = false
            Me.columnAbonos.AllowDBNull = false
            Me.columnComisiones.AllowDBNull = false
            Me.columnComisiones_Plus.AllowDBNull = false
            Me.columnTraspaso_Hotel.AllowDBNull = false
            Me.columnMesas.AllowDBNull = false
            Me.columnFacturas_Pendientes.AllowDBNull = false
            Me.columnInvitaciones.AllowDBNull = false
            Me.columnPersonal.AllowDBNull = false
            Me.columnPropinas.AllowDBNull = false
            Me.columnInvitaciones_Mesas.AllowDBNull = false
            Me.columnMenus.AllowDBNull = false
            Me.columnFastFood.AllowDBNull = false
            Me.columnTickedts_Agrupados.AllowDBNull = false
            Me.columnDescuentos.AllowDBNull = false
            Me.columnResumen_Iva.AllowDBNull = false
            Me.columnInfPlus_Empleados.AllowDBNull = false
            Me.columnPlus_Descuentos.AllowDBNull = false
            Me.columnTickets_Empleados.AllowDBNull = false
            Me.columnInfAbc_Plus.AllowDBNull = false
            Me.columnCombinados.AllowDBNull = false
            Me.columnAgrupacion_Plus.AllowDBNull = false
            Me.columnPacks.AllowDBNull = false
            Me.columnInfDepar_Desglosado.AllowDBNull = false
            Me.columnInfPlus_Desglosados.AllowDBNull = false
            Me.columnDias_Semana.AllowDBNull = false
            Me.columnAnulaciones_Mesas.AllowDBNull = false
            Me.columnCaja_Por_Conceptos.AllowDBNull = false
            Me.columnAlbaranes.AllowDBNull = false
            Me.columnCaja_Fra_Detallado.AllowDBNull = false
            Me.columnTiempo_Apertura_Mesas_Anterior.AllowDBNull = false
            Me.columnTiempo_Cierre_Mesas.AllowDBNull = false
            Me.columnImpresora_Informes.AllowDBNull = false
            Me.columnImpresora_Cajon.AllowDBNull = false
            Me.columnInformes_Codigo_Desc.AllowDBNull = false
            Me.columnHora_Informes.AllowDBNull = false
            Me.columnImpresora_CintaControl.AllowDBNull = false
            Me.columnUsar_ParamGeneral_ParamTerminal.AllowDBNull = false
            Me.columnNumero_Cocina.AllowDBNull = false
            Me.columnDigitos_Numero_Cocina.AllowDBNull = false
            Me.columnAgrupacion1.AllowDBNull = false
            Me.columnAgrupacion1.MaxLength = 40
            Me.columnAgrupacion2.AllowDBNull = false
            Me.columnAgrupacion2.MaxLength = 40
            Me.columnAgrupacion3.AllowDBNull = false
            Me.columnAgrupacion3.MaxLength = 40
            Me.columnOmitir_Unid_Act_Almacen.AllowDBNull = false
            Me.columnTipo_Control_Stock.AllowDBNull = false
            Me.columnAct_Stock_Recibir_Comunicaciones.AllowDBNull = false
            Me.columnActivar_Fidelizacion.AllowDBNull = false
            Me.columnFacturas_Rectificativas.AllowDBNull = false
            Me.columnNum_Comanda_SDO.AllowDBNull = false
            Me.columnTipo_Oferta_SDO.AllowDBNull = false
            Me.columnTipo_Precio_Oferta.AllowDBNull = false
            Me.columnDto_Oferta.AllowDBNull = false
            Me.columnAplicar_OfertaSDO_En_Tickets.AllowDBNull = false
            Me.columnUsar_DirecTel_En_Comandas_SDO.AllowDBNull = false
            Me.columnAl_Cerrar_Dia_Con_Turno.AllowDBNull = false
            Me.columnAl_Cerrar_Dia_Sin_Turno.AllowDBNull = false
            Me.columnPrecio_Mitades_Fastfood.AllowDBNull = false
            Me.columnInicio_Cta_Clientes.AllowDBNull = false
            Me.columnInicio_Cta_Clientes.MaxLength = 12
            Me.columnDigitos_Cta_Clientes.AllowDBNull = false
            Me.columnInicio_Cta_Proveedores.AllowDBNull = false
            Me.columnInicio_Cta_Proveedores.MaxLength = 12
            Me.columnDigitos_Cta_Proveedores.AllowDBNull = false
            Me.columnAbonos_Documentos.AllowDBNull = false
            Me.columnActivar_Trazabilidad.AllowDBNull = false
            Me.columnPunto_Verde_En_Compras.AllowDBNull = false
            Me.columnPunto_Verde_En_Ventas.AllowDBNull = false
            Me.columnPrecioCosteBeneficio_PorArticulo_PorAlmacen.AllowDBNull = false
            Me.columnPrecioCosteAlbaCompra_PorArticulo_PorAlmacen.AllowDBNull = false
            Me.columnNum_Decimales_Precio_Venta.AllowDBNull = false
            Me.columnNum_Decimales_Unidades_Venta.AllowDBNull = false
            Me.columnControl_Numeracion_Vales.AllowDBNull = false
            Me.columnSerieFacturacion_Por_Defecto.AllowDBNull = false
            Me.columnSerieFacturacion_Por_Defecto.MaxLength = 6
            Me.columnSerieCompras_Por_Defecto.AllowDBNull = false
            Me.columnSerieCompras_Por_Defecto.MaxLength = 6
            Me.columnPlu_Entregas_Cta_Encargos.AllowDBNull = false
            Me.columnActivar_NumerosDeSerie.AllowDBNull = false
            Me.columnNumero_Consumiciones.AllowDBNull = false
            Me.columnTipo_Impresion_Informes.AllowDBNull = false
            Me.columnCierreCentralizado_ImpresionDINA4.AllowDBNull = false
            Me.columnCierreCentralizado_ImpresoraInformes.AllowDBNull = false
            Me.columnCierreCentralizado_HoraInformes.AllowDBNull = false
            Me.columnCierreCentralizado_ListarInformesPor.AllowDBNull = false
            Me.columnEntradas_RelacionesPublicas.AllowDBNull = false
            Me.columnConsumiciones.AllowDBNull = false
            Me.columnSuplementos.AllowDBNull = false
            Me.columnAperturas_Cajon.AllowDBNull = false
            Me.columnProporciones.AllowDBNull = false
            Me.columnMargenes.AllowDBNull = false
            Me.columnDoc_Empleado_Resumido.AllowDBNull = false
            Me.columnOpc_Consumiciones.AllowDBNull = false
            Me.columnVisualizar_Coste_EnVenta.AllowDBNull = false
            Me.columnVisualizar_Beneficio_EnVenta.AllowDBNull = false
            Me.columnVisualizar_Unidades_EnComprobacionStock.AllowDBNull = false
            Me.columnAvisar_Salida_Handy.AllowDBNull = false
            Me.columnControl_Acceso_Clientes.AllowDBNull = false
            Me.columnPlus_Productos_Servicios.AllowDBNull = false
            Me.columnExportar_ComprobacionStock.AllowDBNull = false
            Me.columnDetalle_PlusTyC.AllowDBNull = false
            Me.columnPlus_Por_Salones.AllowDBNull = false
            Me.columnNum_Plus_por_Salon.AllowDBNull = false
            Me.columnNum_AperturasCajon_Detallado.AllowDBNull = false
            Me.columnNum_DiasSemana.AllowDBNull = false
            Me.columnTotalVentas.AllowDBNull = false
            Me.columnIvaAbonos.AllowDBNull = false
            Me.columnActivar_Idioma_Venta_Carta.AllowDBNull = false
            Me.columnIdioma1_Activo.AllowDBNull = false
            Me.columnDescripcion_Idioma1.AllowDBNull = false
            Me.columnDescripcion_Idioma1.MaxLength = 15
            Me.columnRuta_Bandera_Idioma1.AllowDBNull = false
            Me.columnRuta_Bandera_Idioma1.MaxLength = 100
            Me.columnIdioma2_Activo.AllowDBNull = false
            Me.columnDescripcion_Idioma2.AllowDBNull = false
            Me.columnDescripcion_Idioma2.MaxLength = 15
            Me.columnRuta_Bandera_Idioma2.AllowDBNull = false
            Me.columnRuta_Bandera_Idioma2.MaxLength = 100
            Me.columnIdioma3_Activo.AllowDBNull = false
            Me.columnDescripcion_Idioma3.AllowDBNull = false
            Me.columnDescripcion_Idioma3.MaxLength = 15
            Me.columnRuta_Bandera_Idioma3.AllowDBNull = false
            Me.columnRuta_Bandera_Idioma3.MaxLength = 100
            Me.columnIdioma4_Activo.AllowDBNull = false
            Me.columnDescripcion_Idioma4.AllowDBNull = false
            Me.columnDescripcion_Idioma4.MaxLength = 15
            Me.columnRuta_Bandera_Idioma4.AllowDBNull = false
            Me.columnRuta_Bandera_Idioma4.MaxLength = 100
            Me.columnCajaTerminales.AllowDBNull = false
            Me.columnInvitacionesMotivos.AllowDBNull = false
            Me.columnActivar_Idiomas_EnDocumentos.AllowDBNull = false
            Me.columnAvisarEnTpv_StockNegativo.AllowDBNull = false
            Me.columnInvitacionesMotivosAgrupado.AllowDBNull = false
            Me.columnProductos_Servicios_Empleados.AllowDBNull = false
            Me.columnNoSumarImporteEnCaja_ValesRecibidos.AllowDBNull = false
            Me.columnDepartamentos_Empleados.AllowDBNull = false
            Me.columnInfDepartamentos_Empleados.AllowDBNull = false
            Me.columnDiferenciaPrecios.AllowDBNull = false
            Me.columnOpcion_Buscador.AllowDBNull = false
            Me.columnComisiones_Repartidores.AllowDBNull = false
            Me.columnComisiones_Plus_Repartidores.AllowDBNull = false
            Me.columnActivar_Demo_Vending.AllowDBNull = false
            Me.columnMultiCajon.AllowDBNull = false
            Me.columnNoVerderBonos_SinClienteAsignado.AllowDBNull = false
            Me.columnEntradaCiegaAlbaC.AllowDBNull = false
            Me.columnPedirFechaEncargosPan.AllowDBNull = false
            Me.columnUnificarClientesSDO.AllowDBNull = false
            Me.columnActivar_Demo_Jalsavelnda.AllowDBNull = false
            Me.columnDiseno_Reservas_Hosteleria.AllowDBNull = false
            Me.columnDiseno_Reservas_Hosteleria.MaxLength = 20
            Me.columnEnPlus_HeredarColorDepar.AllowDBNull = false
            Me.columnTraspasos.AllowDBNull = false
            Me.columnTraspasos_Mesas.AllowDBNull = false
            Me.columnDescripcion_ACuenta.AllowDBNull = false
            Me.columnDescripcion_ACuenta.MaxLength = 10
            Me.columnLineasDetalle_CajonAutom.AllowDBNull = false
            Me.columnColor_Tecla_Base.AllowDBNull = false
            Me.columnColor_Tecla_Texto.AllowDBNull = false
            Me.columnNoAbrirCaja_SiFechaSiatemaDiferente.AllowDBNull = false
            Me.columnEmpleadosCierres.AllowDBNull = false
            Me.columnPreguntarEnviarEmail_AlCrearCliente_Pel.AllowDBNull = false
            Me.columnDocumentosConComprobante.AllowDBNull = false
            Me.columnEnSeparacionDeMesas_Tpv.AllowDBNull = false
            Me.columnEnDivisionDeMesas_Tpv.AllowDBNull = false
            Me.columnActivarReservas.AllowDBNull = false
            Me.columnOpciones_NumeracionInformes.AllowDBNull = false
            Me.columnNumeroReferenciaAnulaciones.AllowDBNull = false
            Me.columnSincronizacion_NombreMaquinaAgente.AllowDBNull = false
            Me.columnSincronizacion_NombreMaquinaAgente.MaxLength = 60
            Me.columnSincronizacion_IPAgenteRemoto.AllowDBNull = false
            Me.columnSincronizacion_IPAgenteRemoto.MaxLength = 80
            Me.columnSincronizacion_PuertoAgenteRemoto.AllowDBNull = false
            Me.columnSincronizacion_IDBaseDatos.AllowDBNull = false
            Me.columnSincronizacion_IDBaseDatos.MaxLength = 30
            Me.columnSincronizacion_Activar.AllowDBNull = false
            Me.columnSincronizacion_TokenAcceso.AllowDBNull = false
            Me.columnSincronizacion_TokenAcceso.MaxLength = 30
            Me.columnSincronizacion_IntervaloEnvio.AllowDBNull = false
            Me.columnSincronizacion_IntervaloRecepcion.AllowDBNull = false
            Me.columnSincronizacion_DescripcionBD.AllowDBNull = false
            Me.columnSincronizacion_DescripcionBD.MaxLength = 80
            Me.columnNumComandaWeblink.AllowDBNull = false
            Me.columnControlFiscalActivo.AllowDBNull = false
            Me.columnNuevaNumeracionInformes.AllowDBNull = false
            Me.columnNuevaNumeracionInformes.MaxLength = 100
            Me.columnABC_PlusDepartamentos.AllowDBNull = false
            Me.columnNuevaConfigInformes.AllowDBNull = false
            Me.columnNuevaConfigInformes.MaxLength = 100
            Me.columnImporteMaximoFacturarComanda.AllowDBNull = false
            Me.columnNoHacerFacturasGestion_SiFechaSistemaDiferente.AllowDBNull = false
            Me.columnTipoActualizacionAutomaticaDatosRed.AllowDBNull = false
            Me.columnTipoActualizacionDocumentosComu.AllowDBNull = false
            Me.columnControlFiscalTipo.AllowDBNull = false
            Me.columnNIF_EmisorPorDefecto.AllowDBNull = false
            Me.columnNIF_EmisorPorDefecto.MaxLength = 25
        End Sub
        
    End Class
    
End Class
