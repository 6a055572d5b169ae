Option Strict Off
Option Explicit On

Partial Public Class DsParamGenerales
	Inherits Global.System.Data.DataSet
	
	Partial Public Class ParamGeneralesDataTable
		Inherits Global.System.Data.TypedTableBase(Of ParamGeneralesRow)
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public ReadOnly Property Sincronizacion_DescripcionBDColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnSincronizacion_DescripcionBD
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public ReadOnly Property NumComandaWeblinkColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnNumComandaWeblink
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public ReadOnly Property ControlFiscalActivoColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnControlFiscalActivo
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public ReadOnly Property NuevaNumeracionInformesColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnNuevaNumeracionInformes
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public ReadOnly Property ABC_PlusDepartamentosColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnABC_PlusDepartamentos
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public ReadOnly Property NuevaConfigInformesColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnNuevaConfigInformes
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public ReadOnly Property Activar_Demo_SyleNexColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnActivar_Demo_SyleNex
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public ReadOnly Property ImporteMaximoFacturarComandaColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnImporteMaximoFacturarComanda
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public ReadOnly Property NoHacerFacturasGestion_SiFechaSistemaDiferenteColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnNoHacerFacturasGestion_SiFechaSistemaDiferente
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public ReadOnly Property TipoActualizacionAutomaticaDatosRedColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnTipoActualizacionAutomaticaDatosRed
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public ReadOnly Property TipoActualizacionDocumentosComuColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnTipoActualizacionDocumentosComu
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public ReadOnly Property ControlFiscalTipoColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnControlFiscalTipo
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public ReadOnly Property NIF_EmisorPorDefectoColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnNIF_EmisorPorDefecto
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
		 Global.System.ComponentModel.Browsable(false)>  _
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public Default ReadOnly Property Item(ByVal index As Integer) As ParamGeneralesRow
			Get
				Return CType(Me.Rows(index),ParamGeneralesRow)
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public Overloads Sub AddParamGeneralesRow(ByVal row As ParamGeneralesRow)
			Me.Rows.Add(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddParamGeneralesRow(ByVal Codigo As Decimal, ByVal Tipo_Precio_Desglose_Almacen As Decimal, ByVal Abc_Plus As Boolean, ByVal Plus_Dtos As Boolean, ByVal Plus_Empleados As Boolean, ByVal Departamento_Ventas As Boolean, ByVal Departamentos_Personal As Boolean, ByVal Departamentos_General As Boolean, ByVal Departamentos_Desglosado As Boolean, ByVal Plus_Venta As Boolean, ByVal Plus_Personal As Boolean, ByVal Plus_General As Boolean, ByVal Plus_Depar_Venta As Boolean, ByVal Plus_Depar_Personal As Boolean, ByVal Plus_Depar_General As Boolean, ByVal Plus_Desglosado As Boolean, ByVal Nombre_Impuesto_Largo As String, ByVal Nombre_Impuesto_Corto As String, ByVal Apuntes_Caja As Boolean, ByVal Tickets_Barra As Boolean, ByVal Tickets_Mesas As Boolean, ByVal Facturas_Albaranes As Boolean, ByVal Resumen_Total As Boolean, ByVal InfDepar_Ventas As Boolean, ByVal InfDepar_Personal As Boolean, ByVal InfDepar_General As Boolean, ByVal InfPlus_Venta As Boolean, ByVal InfPlus_Personal As Boolean, ByVal InfPlus_General As Boolean, ByVal InfPlus_Depar_Ventas As Boolean, ByVal InfPlus_Depar_Personal As Boolean, ByVal InfPlus_Depar_General As Boolean, ByVal Horas As Boolean, ByVal Detalle_Horas As Boolean, ByVal Articulos_Horas As Boolean, ByVal Seguimiento_Articulo As Boolean, ByVal Anulaciones As Boolean, ByVal Empleados As Boolean, ByVal Resumen_Diario As Boolean, ByVal Total_Ventas As Boolean, ByVal Arqueo_Caja As Boolean, ByVal Abonos As Boolean, ByVal Comisiones As Boolean, ByVal Comisiones_Plus As Boolean, ByVal Traspaso_Hotel As Boolean, ByVal Mesas As Boolean, ByVal Facturas_Pendientes As Boolean, ByVal Invitaciones As Boolean, ByVal Personal As Boolean, ByVal Propinas As Boolean, ByVal Invitaciones_Mesas As Boolean, ByVal Menus As Boolean, ByVal FastFood As Boolean, ByVal Tickedts_Agrupados As Boolean, ByVal Descuentos As Boolean, ByVal Resumen_Iva As Boolean, ByVal InfPlus_Empleados As Boolean, ByVal Plus_Descuentos As Boolean, ByVal Tickets_Empleados As Boolean, ByVal InfAbc_Plus As Boolean, ByVal Combinados As Boolean, ByVal Agrupacion_Plus As Boolean, ByVal Packs As Boolean, ByVal InfDepar_Desglosado As Boolean, ByVal InfPlus_Desglosados As Boolean, ByVal Dias_Semana As Boolean, ByVal Anulaciones_Mesas As Boolean, ByVal Caja_Por_Conceptos As Boolean, ByVal Albaranes As Boolean, ByVal Caja_Fra_Detallado As Boolean, ByVal Tiempo_Apertura_Mesas_Anterior As Date, ByVal Tiempo_Cierre_Mesas As Date, ByVal Impresora_Informes As Decimal, ByVal Impresora_Cajon As Decimal, ByVal Informes_Codigo_Desc As Decimal, ByVal Hora_Informes As Boolean, ByVal Impresora_CintaControl As Decimal, ByVal Usar_ParamGeneral_ParamTerminal As Decimal, ByVal Numero_Cocina As Decimal, ByVal Digitos_Numero_Cocina As Decimal, ByVal Agrupacion1 As String, ByVal Agrupacion2 As String, ByVal Agrupacion3 As String, ByVal Omitir_Unid_Act_Almacen As Boolean, ByVal Tipo_Control_Stock As Decimal, ByVal Act_Stock_Recibir_Comunicaciones As Boolean, ByVal Activar_Fidelizacion As Boolean, ByVal Facturas_Rectificativas As Boolean, ByVal Num_Comanda_SDO As Decimal, ByVal Tipo_Oferta_SDO As Decimal, ByVal Tipo_Precio_Oferta As Decimal, ByVal Dto_Oferta As Decimal, ByVal Aplicar_OfertaSDO_En_Tickets As Boolean, ByVal Usar_DirecTel_En_Comandas_SDO As Boolean, ByVal Al_Cerrar_Dia_Con_Turno As Decimal, ByVal Al_Cerrar_Dia_Sin_Turno As Decimal, ByVal Precio_Mitades_Fastfood As Decimal, ByVal Inicio_Cta_Clientes As String, ByVal Digitos_Cta_Clientes As Decimal, ByVal Inicio_Cta_Proveedores As String, ByVal Digitos_Cta_Proveedores As Decimal, ByVal Abonos_Documentos As Boolean, ByVal Activar_Trazabilidad As Boolean, ByVal Punto_Verde_En_Compras As Boolean, ByVal Punto_Verde_En_Ventas As Boolean, ByVal PrecioCosteBeneficio_PorArticulo_PorAlmacen As Decimal, ByVal PrecioCosteAlbaCompra_PorArticulo_PorAlmacen As Decimal, ByVal Num_Decimales_Precio_Venta As Decimal, ByVal Num_Decimales_Unidades_Venta As Decimal, ByVal Control_Numeracion_Vales As Boolean, ByVal SerieFacturacion_Por_Defecto As String, ByVal SerieCompras_Por_Defecto As String, ByVal Plu_Entregas_Cta_Encargos As Decimal, ByVal Activar_NumerosDeSerie As Boolean, ByVal Numero_Consumiciones As Decimal, ByVal Tipo_Impresion_Informes As Decimal, ByVal CierreCentralizado_ImpresionDINA4 As Boolean, ByVal CierreCentralizado_ImpresoraInformes As Decimal, ByVal CierreCentralizado_HoraInformes As Boolean, ByVal CierreCentralizado_ListarInformesPor As Decimal, ByVal Entradas_RelacionesPublicas As Boolean, ByVal Consumiciones As Boolean, ByVal Suplementos As Boolean, ByVal Aperturas_Cajon As Boolean, ByVal Proporciones As Boolean, ByVal Margenes As Boolean, ByVal Doc_Empleado_Resumido As Boolean, ByVal Opc_Consumiciones As Boolean, ByVal Visualizar_Coste_EnVenta As Boolean, ByVal Visualizar_Beneficio_EnVenta As Boolean, ByVal Visualizar_Unidades_EnComprobacionStock As Boolean, ByVal Avisar_Salida_Handy As Decimal, ByVal Control_Acceso_Clientes As Boolean, ByVal Plus_Productos_Servicios As Boolean, ByVal Exportar_ComprobacionStock As Decimal, ByVal Detalle_PlusTyC As Boolean, ByVal Plus_Por_Salones As Boolean, ByVal Num_Plus_por_Salon As Boolean, ByVal Num_AperturasCajon_Detallado As Boolean, ByVal Num_DiasSemana As Boolean, ByVal TotalVentas As Boolean, ByVal IvaAbonos As Boolean, ByVal Activar_Idioma_Venta_Carta As Boolean, ByVal Idioma1_Activo As Boolean, ByVal Descripcion_Idioma1 As String, ByVal Ruta_Bandera_Idioma1 As String, ByVal Idioma2_Activo As Boolean, ByVal Descripcion_Idioma2 As String, ByVal Ruta_Bandera_Idioma2 As String, ByVal Idioma3_Activo As Boolean, ByVal Descripcion_Idioma3 As String, ByVal Ruta_Bandera_Idioma3 As String, ByVal Idioma4_Activo As Boolean, ByVal Descripcion_Idioma4 As String, ByVal Ruta_Bandera_Idioma4 As String, ByVal CajaTerminales As Boolean, ByVal InvitacionesMotivos As Boolean, ByVal Activar_Idiomas_EnDocumentos As Boolean, ByVal AvisarEnTpv_StockNegativo As Boolean, ByVal InvitacionesMotivosAgrupado As Boolean, ByVal Productos_Servicios_Empleados As Boolean, ByVal NoSumarImporteEnCaja_ValesRecibidos As Boolean, ByVal Departamentos_Empleados As Boolean, ByVal InfDepartamentos_Empleados As Boolean, ByVal DiferenciaPrecios As Boolean, ByVal Opcion_Buscador As Decimal, ByVal Comisiones_Repartidores As Boolean, ByVal Comisiones_Plus_Repartidores As Boolean, ByVal Activar_Demo_Vending As Boolean, ByVal MultiCajon As Decimal, ByVal NoVerderBonos_SinClienteAsignado As Boolean, ByVal EntradaCiegaAlbaC As Boolean, ByVal PedirFechaEncargosPan As Boolean, ByVal UnificarClientesSDO As Boolean, ByVal Activar_Demo_Jalsavelnda As Boolean, ByVal Diseno_Reservas_Hosteleria As String, ByVal EnPlus_HeredarColorDepar As Boolean, ByVal Traspasos As Boolean, ByVal Traspasos_Mesas As Boolean, ByVal Descripcion_ACuenta As String, ByVal LineasDetalle_CajonAutom As Boolean, ByVal Color_Tecla_Base As Integer, ByVal Color_Tecla_Texto As Integer, ByVal NoAbrirCaja_SiFechaSiatemaDiferente As Boolean, ByVal EmpleadosCierres As Boolean, ByVal PreguntarEnviarEmail_AlCrearCliente_Pel As Boolean, ByVal DocumentosConComprobante As Boolean, ByVal EnSeparacionDeMesas_Tpv As Decimal, ByVal EnDivisionDeMesas_Tpv As Decimal, ByVal ActivarReservas As Decimal, ByVal Opciones_NumeracionInformes As Integer, ByVal NumeroReferenciaAnulaciones As Decimal, ByVal Sincronizacion_NombreMaquinaAgente As String, ByVal Sincronizacion_IPAgenteRemoto As String, ByVal Sincronizacion_PuertoAgenteRemoto As Decimal, ByVal Sincronizacion_IDBaseDatos As String, ByVal Sincronizacion_Activar As Boolean, ByVal Sincronizacion_TokenAcceso As String, ByVal Sincronizacion_IntervaloEnvio As Decimal, ByVal Sincronizacion_IntervaloRecepcion As Decimal, ByVal Sincronizacion_DescripcionBD As String, ByVal NumComandaWeblink As Integer, ByVal ControlFiscalActivo As Boolean, ByVal NuevaNumeracionInformes As String, ByVal ABC_PlusDepartamentos As Boolean, ByVal NuevaConfigInformes As String, ByVal Activar_Demo_SyleNex As Boolean, ByVal ImporteMaximoFacturarComanda As Decimal, ByVal NoHacerFacturasGestion_SiFechaSistemaDiferente As Boolean, ByVal TipoActualizacionAutomaticaDatosRed As Integer, ByVal TipoActualizacionDocumentosComu As Integer, ByVal ControlFiscalTipo As Integer, ByVal NIF_EmisorPorDefecto As String) As ParamGeneralesRow
			Dim rowParamGeneralesRow As ParamGeneralesRow = CType(Me.NewRow,ParamGeneralesRow)
			Dim columnValuesArray() As Object = New Object() {Codigo, Tipo_Precio_Desglose_Almacen, Abc_Plus, Plus_Dtos, Plus_Empleados, Departamento_Ventas, Departamentos_Personal, Departamentos_General, Departamentos_Desglosado, Plus_Venta, Plus_Personal, Plus_General, Plus_Depar_Venta, Plus_Depar_Personal, Plus_Depar_General, Plus_Desglosado, Nombre_Impuesto_Largo, Nombre_Impuesto_Corto, Apuntes_Caja, Tickets_Barra, Tickets_Mesas, Facturas_Albaranes, Resumen_Total, InfDepar_Ventas, InfDepar_Personal, InfDepar_General, InfPlus_Venta, InfPlus_Personal, InfPlus_General, InfPlus_Depar_Ventas, InfPlus_Depar_Personal, InfPlus_Depar_General, Horas, Detalle_Horas, Articulos_Horas, Seguimiento_Articulo, Anulaciones, Empleados, Resumen_Diario, Total_Ventas, Arqueo_Caja, Abonos, Comisiones, Comisiones_Plus, Traspaso_Hotel, Mesas, Facturas_Pendientes, Invitaciones, Personal, Propinas, Invitaciones_Mesas, Menus, FastFood, Tickedts_Agrupados, Descuentos, Resumen_Iva, InfPlus_Empleados, Plus_Descuentos, Tickets_Empleados, InfAbc_Plus, Combinados, Agrupacion_Plus, Packs, InfDepar_Desglosado, InfPlus_Desglosados, Dias_Semana, Anulaciones_Mesas, Caja_Por_Conceptos, Albaranes, Caja_Fra_Detallado, Tiempo_Apertura_Mesas_Anterior, Tiempo_Cierre_Mesas, Impresora_Informes, Impresora_Cajon, Informes_Codigo_Desc, Hora_Informes, Impresora_CintaControl, Usar_ParamGeneral_ParamTerminal, Numero_Cocina, Digitos_Numero_Cocina, Agrupacion1, Agrupacion2, Agrupacion3, Omitir_Unid_Act_Almacen, Tipo_Control_Stock, Act_Stock_Recibir_Comunicaciones, Activar_Fidelizacion, Facturas_Rectificativas, Num_Comanda_SDO, Tipo_Oferta_SDO, Tipo_Precio_Oferta, Dto_Oferta, Aplicar_OfertaSDO_En_Tickets, Usar_DirecTel_En_Comandas_SDO, Al_Cerrar_Dia_Con_Turno, Al_Cerrar_Dia_Sin_Turno, Precio_Mitades_Fastfood, Inicio_Cta_Clientes, Digitos_Cta_Clientes, Inicio_Cta_Proveedores, Digitos_Cta_Proveedores, Abonos_Documentos, Activar_Trazabilidad, Punto_Verde_En_Compras, Punto_Verde_En_Ventas, PrecioCosteBeneficio_PorArticulo_PorAlmacen, PrecioCosteAlbaCompra_PorArticulo_PorAlmacen, Num_Decimales_Precio_Venta, Num_Decimales_Unidades_Venta, Control_Numeracion_Vales, SerieFacturacion_Por_Defecto, SerieCompras_Por_Defecto, Plu_Entregas_Cta_Encargos, Activar_NumerosDeSerie, Numero_Consumiciones, Tipo_Impresion_Informes, CierreCentralizado_ImpresionDINA4, CierreCentralizado_ImpresoraInformes, CierreCentralizado_HoraInformes, CierreCentralizado_ListarInformesPor, Entradas_RelacionesPublicas, Consumiciones, Suplementos, Aperturas_Cajon, Proporciones, Margenes, Doc_Empleado_Resumido, Opc_Consumiciones, Visualizar_Coste_EnVenta, Visualizar_Beneficio_EnVenta, Visualizar_Unidades_EnComprobacionStock, Avisar_Salida_Handy, Control_Acceso_Clientes, Plus_Productos_Servicios, Exportar_ComprobacionStock, Detalle_PlusTyC, Plus_Por_Salones, Num_Plus_por_Salon, Num_AperturasCajon_Detallado, Num_DiasSemana, TotalVentas, IvaAbonos, Activar_Idioma_Venta_Carta, Idioma1_Activo, Descripcion_Idioma1, Ruta_Bandera_Idioma1, Idioma2_Activo, Descripcion_Idioma2, Ruta_Bandera_Idioma2, Idioma3_Activo, Descripcion_Idioma3, Ruta_Bandera_Idioma3, Idioma4_Activo, Descripcion_Idioma4, Ruta_Bandera_Idioma4, CajaTerminales, InvitacionesMotivos, Activar_Idiomas_EnDocumentos, AvisarEnTpv_StockNegativo, InvitacionesMotivosAgrupado, Productos_Servicios_Empleados, NoSumarImporteEnCaja_ValesRecibidos, Departamentos_Empleados, InfDepartamentos_Empleados, DiferenciaPrecios, Opcion_Buscador, Comisiones_Repartidores, Comisiones_Plus_Repartidores, Activar_Demo_Vending, MultiCajon, NoVerderBonos_SinClienteAsignado, EntradaCiegaAlbaC, PedirFechaEncargosPan, UnificarClientesSDO, Activar_Demo_Jalsavelnda, Diseno_Reservas_Hosteleria, EnPlus_HeredarColorDepar, Traspasos, Traspasos_Mesas, Descripcion_ACuenta, LineasDetalle_CajonAutom, Color_Tecla_Base, Color_Tecla_Texto, NoAbrirCaja_SiFechaSiatemaDiferente, EmpleadosCierres, PreguntarEnviarEmail_AlCrearCliente_Pel, DocumentosConComprobante, EnSeparacionDeMesas_Tpv, EnDivisionDeMesas_Tpv, ActivarReservas, Opciones_NumeracionInformes, NumeroReferenciaAnulaciones, Sincronizacion_NombreMaquinaAgente, Sincronizacion_IPAgenteRemoto, Sincronizacion_PuertoAgenteRemoto, Sincronizacion_IDBaseDatos, Sincronizacion_Activar, Sincronizacion_TokenAcceso, Sincronizacion_IntervaloEnvio, Sincronizacion_IntervaloRecepcion, Sincronizacion_DescripcionBD, NumComandaWeblink, ControlFiscalActivo, NuevaNumeracionInformes, ABC_PlusDepartamentos, NuevaConfigInformes, Activar_Demo_SyleNex, ImporteMaximoFacturarComanda, NoHacerFacturasGestion_SiFechaSistemaDiferente, TipoActualizacionAutomaticaDatosRed, TipoActualizacionDocumentosComu, ControlFiscalTipo, NIF_EmisorPorDefecto}
			rowParamGeneralesRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowParamGeneralesRow)
			Return rowParamGeneralesRow
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public Function FindByCodigo(ByVal Codigo As Decimal) As ParamGeneralesRow
			Return CType(Me.Rows.Find(New Object() {Codigo}),ParamGeneralesRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As ParamGeneralesDataTable = CType(MyBase.Clone,ParamGeneralesDataTable)
			cln.InitVars
			Return cln
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New ParamGeneralesDataTable()
		End Function
		
	End Class
	
End Class
