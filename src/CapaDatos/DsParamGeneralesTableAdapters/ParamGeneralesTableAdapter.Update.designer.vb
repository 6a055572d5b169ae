Option Strict Off
Option Explicit On

Namespace DsParamGeneralesTableAdapters
    
    Partial Public Class ParamGeneralesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Codigo As Decimal,  _
                    ByVal Tipo_Precio_Desglose_Almacen As Decimal,  _
                    ByVal Abc_Plus As Boolean,  _
                    ByVal Plus_Dtos As Boolean,  _
                    ByVal Plus_Empleados As Boolean,  _
                    ByVal Departamento_Ventas As Boolean,  _
                    ByVal Departamentos_Personal As Boolean,  _
                    ByVal Departamentos_General As Boolean,  _
                    ByVal Departamentos_Desglosado As Boolean,  _
                    ByVal Plus_Venta As Boolean,  _
                    ByVal Plus_Personal As Boolean,  _
                    ByVal Plus_General As Boolean,  _
                    ByVal Plus_Depar_Venta As Boolean,  _
                    ByVal Plus_Depar_Personal As Boolean,  _
                    ByVal Plus_Depar_General As Boolean,  _
                    ByVal Plus_Desglosado As Boolean,  _
                    ByVal Nombre_Impuesto_Largo As String,  _
                    ByVal Nombre_Impuesto_Corto As String,  _
                    ByVal Apuntes_Caja As Boolean,  _
                    ByVal Tickets_Barra As Boolean,  _
                    ByVal Tickets_Mesas As Boolean,  _
                    ByVal Facturas_Albaranes As Boolean,  _
                    ByVal Resumen_Total As Boolean,  _
                    ByVal InfDepar_Ventas As Boolean,  _
                    ByVal InfDepar_Personal As Boolean,  _
                    ByVal InfDepar_General As Boolean,  _
                    ByVal InfPlus_Venta As Boolean,  _
                    ByVal InfPlus_Personal As Boolean,  _
                    ByVal InfPlus_General As Boolean,  _
                    ByVal InfPlus_Depar_Ventas As Boolean,  _
                    ByVal InfPlus_Depar_Personal As Boolean,  _
                    ByVal InfPlus_Depar_General As Boolean,  _
                    ByVal Horas As Boolean,  _
                    ByVal Detalle_Horas As Boolean,  _
                    ByVal Articulos_Horas As Boolean,  _
                    ByVal Seguimiento_Articulo As Boolean,  _
                    ByVal Anulaciones As Boolean,  _
                    ByVal Empleados As Boolean,  _
                    ByVal Resumen_Diario As Boolean,  _
                    ByVal Total_Ventas As Boolean,  _
                    ByVal Arqueo_Caja As Boolean,  _
                    ByVal Abonos As Boolean,  _
                    ByVal Comisiones As Boolean,  _
                    ByVal Comisiones_Plus As Boolean,  _
                    ByVal Traspaso_Hotel As Boolean,  _
                    ByVal Mesas As Boolean,  _
                    ByVal Facturas_Pendientes As Boolean,  _
                    ByVal Invitaciones As Boolean,  _
                    ByVal Personal As Boolean,  _
                    ByVal Propinas As Boolean,  _
                    ByVal Invitaciones_Mesas As Boolean,  _
                    ByVal Menus As Boolean,  _
                    ByVal FastFood As Boolean,  _
                    ByVal Tickedts_Agrupados As Boolean,  _
                    ByVal Descuentos As Boolean,  _
                    ByVal Resumen_Iva As Boolean,  _
                    ByVal InfPlus_Empleados As Boolean,  _
                    ByVal Plus_Descuentos As Boolean,  _
                    ByVal Tickets_Empleados As Boolean,  _
                    ByVal InfAbc_Plus As Boolean,  _
                    ByVal Combinados As Boolean,  _
                    ByVal Agrupacion_Plus As Boolean,  _
                    ByVal Packs As Boolean,  _
                    ByVal InfDepar_Desglosado As Boolean,  _
                    ByVal InfPlus_Desglosados As Boolean,  _
                    ByVal Dias_Semana As Boolean,  _
                    ByVal Anulaciones_Mesas As Boolean,  _
                    ByVal Caja_Por_Conceptos As Boolean,  _
                    ByVal Albaranes As Boolean,  _
                    ByVal Caja_Fra_Detallado As Boolean,  _
                    ByVal Tiempo_Apertura_Mesas_Anterior As Date,  _
                    ByVal Tiempo_Cierre_Mesas As Date,  _
                    ByVal Impresora_Informes As Decimal,  _
                    ByVal Impresora_Cajon As Decimal,  _
                    ByVal Informes_Codigo_Desc As Decimal,  _
                    ByVal Hora_Informes As Boolean,  _
                    ByVal Impresora_CintaControl As Decimal,  _
                    ByVal Usar_ParamGeneral_ParamTerminal As Decimal,  _
                    ByVal Numero_Cocina As Decimal,  _
                    ByVal Digitos_Numero_Cocina As Decimal,  _
                    ByVal Agrupacion1 As String,  _
                    ByVal Agrupacion2 As String,  _
                    ByVal Agrupacion3 As String,  _
                    ByVal Omitir_Unid_Act_Almacen As Boolean,  _
                    ByVal Tipo_Control_Stock As Decimal,  _
                    ByVal Act_Stock_Recibir_Comunicaciones As Boolean,  _
                    ByVal Activar_Fidelizacion As Boolean,  _
                    ByVal Facturas_Rectificativas As Boolean,  _
                    ByVal Num_Comanda_SDO As Decimal,  _
                    ByVal Tipo_Oferta_SDO As Decimal,  _
                    ByVal Tipo_Precio_Oferta As Decimal,  _
                    ByVal Dto_Oferta As Decimal,  _
                    ByVal Aplicar_OfertaSDO_En_Tickets As Boolean,  _
                    ByVal Usar_DirecTel_En_Comandas_SDO As Boolean,  _
                    ByVal Al_Cerrar_Dia_Con_Turno As Decimal,  _
                    ByVal Al_Cerrar_Dia_Sin_Turno As Decimal,  _
                    ByVal Precio_Mitades_Fastfood As Decimal,  _
                    ByVal Inicio_Cta_Clientes As String,  _
                    ByVal Digitos_Cta_Clientes As Decimal,  _
                    ByVal Inicio_Cta_Proveedores As String,  _
                    ByVal Digitos_Cta_Proveedores As Decimal,  _
                    ByVal Abonos_Documentos As Boolean,  _
                    ByVal Activar_Trazabilidad As Boolean,  _
                    ByVal Punto_Verde_En_Compras As Boolean,  _
                    ByVal Punto_Verde_En_Ventas As Boolean,  _
                    ByVal PrecioCosteBeneficio_PorArticulo_PorAlmacen As Decimal,  _
                    ByVal PrecioCosteAlbaCompra_PorArticulo_PorAlmacen As Decimal,  _
                    ByVal Num_Decimales_Precio_Venta As Decimal,  _
                    ByVal Num_Decimales_Unidades_Venta As Decimal,  _
                    ByVal Control_Numeracion_Vales As Boolean,  _
                    ByVal SerieFacturacion_Por_Defecto As String,  _
                    ByVal SerieCompras_Por_Defecto As String,  _
                    ByVal Plu_Entregas_Cta_Encargos As Decimal,  _
                    ByVal Activar_NumerosDeSerie As Boolean,  _
                    ByVal Numero_Consumiciones As Decimal,  _
                    ByVal Tipo_Impresion_Informes As Decimal,  _
                    ByVal CierreCentralizado_ImpresionDINA4 As Boolean,  _
                    ByVal CierreCentralizado_ImpresoraInformes As Decimal,  _
                    ByVal CierreCentralizado_HoraInformes As Boolean,  _
                    ByVal CierreCentralizado_ListarInformesPor As Decimal,  _
                    ByVal Entradas_RelacionesPublicas As Boolean,  _
                    ByVal Consumiciones As Boolean,  _
                    ByVal Suplementos As Boolean,  _
                    ByVal Aperturas_Cajon As Boolean,  _
                    ByVal Proporciones As Boolean,  _
                    ByVal Margenes As Boolean,  _
                    ByVal Doc_Empleado_Resumido As Boolean,  _
                    ByVal Opc_Consumiciones As Boolean,  _
                    ByVal Visualizar_Coste_EnVenta As Boolean,  _
                    ByVal Visualizar_Beneficio_EnVenta As Boolean,  _
                    ByVal Visualizar_Unidades_EnComprobacionStock As Boolean,  _
                    ByVal Avisar_Salida_Handy As Decimal,  _
                    ByVal Control_Acceso_Clientes As Boolean,  _
                    ByVal Plus_Productos_Servicios As Boolean,  _
                    ByVal Exportar_ComprobacionStock As Decimal,  _
                    ByVal Detalle_PlusTyC As Boolean,  _
                    ByVal Plus_Por_Salones As Boolean,  _
                    ByVal Num_Plus_por_Salon As Boolean,  _
                    ByVal Num_AperturasCajon_Detallado As Boolean,  _
                    ByVal Num_DiasSemana As Boolean,  _
                    ByVal TotalVentas As Boolean,  _
                    ByVal IvaAbonos As Boolean,  _
                    ByVal Activar_Idioma_Venta_Carta As Boolean,  _
                    ByVal Descripcion_Idioma1 As String,  _
                    ByVal Descripcion_Idioma2 As String,  _
                    ByVal Descripcion_Idioma3 As String,  _
                    ByVal Descripcion_Idioma4 As String,  _
                    ByVal Idioma1_Activo As Boolean,  _
                    ByVal Idioma2_Activo As Boolean,  _
                    ByVal Idioma3_Activo As Boolean,  _
                    ByVal Idioma4_Activo As Boolean,  _
                    ByVal Ruta_Bandera_Idioma1 As String,  _
                    ByVal Ruta_Bandera_Idioma2 As String,  _
                    ByVal Ruta_Bandera_Idioma3 As String,  _
                    ByVal Ruta_Bandera_Idioma4 As String,  _
                    ByVal CajaTerminales As Boolean,  _
                    ByVal InvitacionesMotivos As Boolean,  _
                    ByVal Activar_Idiomas_EnDocumentos As Boolean,  _
                    ByVal AvisarEnTpv_StockNegativo As Boolean,  _
                    ByVal InvitacionesMotivosAgrupado As Boolean,  _
                    ByVal Productos_Servicios_Empleados As Boolean,  _
                    ByVal NoSumarImporteEnCaja_ValesRecibidos As Boolean,  _
                    ByVal Departamentos_Empleados As Boolean,  _
                    ByVal InfDepartamentos_Empleados As Boolean,  _
                    ByVal DiferenciaPrecios As Boolean,  _
                    ByVal Opcion_Buscador As Decimal,  _
                    ByVal Comisiones_Repartidores As Boolean,  _
                    ByVal Comisiones_Plus_Repartidores As Boolean,  _
                    ByVal Activar_Demo_Vending As Boolean,  _
                    ByVal MultiCajon As Decimal,  _
                    ByVal NoVerderBonos_SinClienteAsignado As Boolean,  _
                    ByVal EntradaCiegaAlbaC As Boolean,  _
                    ByVal PedirFechaEncargosPan As Boolean,  _
                    ByVal UnificarClientesSDO As Boolean,  _
                    ByVal Activar_Demo_Jalsavelnda As Boolean,  _
                    ByVal Diseno_Reservas_Hosteleria As String,  _
                    ByVal EnPlus_HeredarColorDepar As Boolean,  _
                    ByVal Traspasos As Boolean,  _
                    ByVal Traspasos_Mesas As Boolean,  _
                    ByVal Descripcion_ACuenta As String,  _
                    ByVal LineasDetalle_CajonAutom As Boolean,  _
                    ByVal Color_Tecla_Base As Integer,  _
                    ByVal Color_Tecla_Texto As Integer,  _
                    ByVal NoAbrirCaja_SiFechaSiatemaDiferente As Boolean,  _
                    ByVal EmpleadosCierres As Boolean,  _
                    ByVal PreguntarEnviarEmail_AlCrearCliente_Pel As Boolean,  _
                    ByVal DocumentosConComprobante As Boolean,  _
                    ByVal EnSeparacionDeMesas_Tpv As Decimal,  _
                    ByVal EnDivisionDeMesas_Tpv As Decimal,  _
                    ByVal ActivarReservas As Decimal,  _
                    ByVal Opciones_NumeracionInformes As Integer,  _
                    ByVal NumeroReferenciaAnulaciones As Decimal,  _
                    ByVal Sincronizacion_NombreMaquinaAgente As String,  _
                    ByVal Sincronizacion_IPAgenteRemoto As String,  _
                    ByVal Sincronizacion_PuertoAgenteRemoto As Decimal,  _
                    ByVal Sincronizacion_IDBaseDatos As String,  _
                    ByVal Sincronizacion_Activar As Boolean,  _
                    ByVal Sincronizacion_TokenAcceso As String,  _
                    ByVal Sincronizacion_IntervaloEnvio As Decimal,  _
                    ByVal Sincronizacion_IntervaloRecepcion As Decimal,  _
                    ByVal Sincronizacion_DescripcionBD As String,  _
                    ByVal NumComandaWeblink As Integer,  _
                    ByVal ControlFiscalActivo As Boolean,  _
                    ByVal NuevaNumeracionInformes As String,  _
                    ByVal ABC_PlusDepartamentos As Boolean,  _
                    ByVal NuevaConfigInformes As String,  _
                    ByVal ImporteMaximoFacturarComanda As Decimal,  _
                    ByVal NoHacerFacturasGestion_SiFechaSistemaDiferente As Boolean,  _
                    ByVal TipoActualizacionAutomaticaDatosRed As Integer,  _
                    ByVal TipoActualizacionDocumentosComu As Integer,  _
                    ByVal ControlFiscalTipo As Integer,  _
                    ByVal NIF_EmisorPorDefecto As String,  _
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Tipo_Precio_Desglose_Almacen As Decimal,  _
                    ByVal Original_Abc_Plus As Boolean,  _
                    ByVal Original_Plus_Dtos As Boolean,  _
                    ByVal Original_Plus_Empleados As Boolean,  _
                    ByVal Original_Departamento_Ventas As Boolean,  _
                    ByVal Original_Departamentos_Personal As Boolean,  _
                    ByVal Original_Departamentos_General As Boolean,  _
                    ByVal Original_Departamentos_Desglosado As Boolean,  _
                    ByVal Original_Plus_Venta As Boolean,  _
                    ByVal Original_Plus_Personal As Boolean,  _
                    ByVal Original_Plus_General As Boolean,  _
                    ByVal Original_Plus_Depar_Venta As Boolean,  _
                    ByVal Original_Plus_Depar_Personal As Boolean,  _
                    ByVal Original_Plus_Depar_General As Boolean,  _
                    ByVal Original_Plus_Desglosado As Boolean,  _
                    ByVal Original_Nombre_Impuesto_Largo As String,  _
                    ByVal Original_Nombre_Impuesto_Corto As String,  _
                    ByVal Original_Apuntes_Caja As Boolean,  _
                    ByVal Original_Tickets_Barra As Boolean,  _
                    ByVal Original_Tickets_Mesas As Boolean,  _
                    ByVal Original_Facturas_Albaranes As Boolean,  _
                    ByVal Original_Resumen_Total As Boolean,  _
                    ByVal Original_InfDepar_Ventas As Boolean,  _
                    ByVal Original_InfDepar_Personal As Boolean,  _
                    ByVal Original_InfDepar_General As Boolean,  _
                    ByVal Original_InfPlus_Venta As Boolean,  _
                    ByVal Original_InfPlus_Personal As Boolean,  _
                    ByVal Original_InfPlus_General As Boolean,  _
                    ByVal Original_InfPlus_Depar_Ventas As Boolean,  _
                    ByVal Original_InfPlus_Depar_Personal As Boolean,  _
                    ByVal Original_InfPlus_Depar_General As Boolean,  _
                    ByVal Original_Horas As Boolean,  _
                    ByVal Original_Detalle_Horas As Boolean,  _
                    ByVal Original_Articulos_Horas As Boolean,  _
                    ByVal Original_Seguimiento_Articulo As Boolean,  _
                    ByVal Original_Anulaciones As Boolean,  _
                    ByVal Original_Empleados As Boolean,  _
                    ByVal Original_Resumen_Diario As Boolean,  _
                    ByVal Original_Total_Ventas As Boolean,  _
                    ByVal Original_Arqueo_Caja As Boolean,  _
                    ByVal Original_Abonos As Boolean,  _
                    ByVal Original_Comisiones As Boolean,  _
                    ByVal Original_Comisiones_Plus As Boolean,  _
                    ByVal Original_Traspaso_Hotel As Boolean,  _
                    ByVal Original_Mesas As Boolean,  _
                    ByVal Original_Facturas_Pendientes As Boolean,  _
                    ByVal Original_Invitaciones As Boolean,  _
                    ByVal Original_Personal As Boolean,  _
                    ByVal Original_Propinas As Boolean,  _
                    ByVal Original_Invitaciones_Mesas As Boolean,  _
                    ByVal Original_Menus As Boolean,  _
                    ByVal Original_FastFood As Boolean,  _
                    ByVal Original_Tickedts_Agrupados As Boolean,  _
                    ByVal Original_Descuentos As Boolean,  _
                    ByVal Original_Resumen_Iva As Boolean,  _
                    ByVal Original_InfPlus_Empleados As Boolean,  _
                    ByVal Original_Plus_Descuentos As Boolean,  _
                    ByVal Original_Tickets_Empleados As Boolean,  _
                    ByVal Original_InfAbc_Plus As Boolean,  _
                    ByVal Original_Combinados As Boolean,  _
                    ByVal Original_Agrupacion_Plus As Boolean,  _
                    ByVal Original_Packs As Boolean,  _
                    ByVal Original_InfDepar_Desglosado As Boolean,  _
                    ByVal Original_InfPlus_Desglosados As Boolean,  _
                    ByVal Original_Dias_Semana As Boolean,  _
                    ByVal Original_Anulaciones_Mesas As Boolean,  _
                    ByVal Original_Caja_Por_Conceptos As Boolean,  _
                    ByVal Original_Albaranes As Boolean,  _
                    ByVal Original_Caja_Fra_Detallado As Boolean,  _
                    ByVal Original_Tiempo_Apertura_Mesas_Anterior As Date,  _
                    ByVal Original_Tiempo_Cierre_Mesas As Date,  _
                    ByVal Original_Impresora_Informes As Decimal,  _
                    ByVal Original_Impresora_Cajon As Decimal,  _
                    ByVal Original_Informes_Codigo_Desc As Decimal,  _
                    ByVal Original_Hora_Informes As Boolean,  _
                    ByVal Original_Impresora_CintaControl As Decimal,  _
                    ByVal Original_Usar_ParamGeneral_ParamTerminal As Decimal,  _
                    ByVal Original_Numero_Cocina As Decimal,  _
                    ByVal Original_Digitos_Numero_Cocina As Decimal,  _
                    ByVal Original_Agrupacion1 As String,  _
                    ByVal Original_Agrupacion2 As String,  _
                    ByVal Original_Agrupacion3 As String,  _
                    ByVal Original_Omitir_Unid_Act_Almacen As Boolean,  _
                    ByVal Original_Tipo_Control_Stock As Decimal,  _
                    ByVal Original_Act_Stock_Recibir_Comunicaciones As Boolean,  _
                    ByVal Original_Activar_Fidelizacion As Boolean,  _
                    ByVal Original_Facturas_Rectificativas As Boolean,  _
                    ByVal Original_Num_Comanda_SDO As Decimal,  _
                    ByVal Original_Tipo_Oferta_SDO As Decimal,  _
                    ByVal Original_Tipo_Precio_Oferta As Decimal,  _
                    ByVal Original_Dto_Oferta As Decimal,  _
                    ByVal Original_Aplicar_OfertaSDO_En_Tickets As Boolean,  _
                    ByVal Original_Usar_DirecTel_En_Comandas_SDO As Boolean,  _
                    ByVal Original_Al_Cerrar_Dia_Con_Turno As Decimal,  _
                    ByVal Original_Al_Cerrar_Dia_Sin_Turno As Decimal,  _
                    ByVal Original_Precio_Mitades_Fastfood As Decimal,  _
                    ByVal Original_Inicio_Cta_Clientes As String,  _
                    ByVal Original_Digitos_Cta_Clientes As Decimal,  _
                    ByVal Original_Inicio_Cta_Proveedores As String,  _
                    ByVal Original_Digitos_Cta_Proveedores As Decimal,  _
                    ByVal Original_Abonos_Documentos As Boolean,  _
                    ByVal Original_Activar_Trazabilidad As Boolean,  _
                    ByVal Original_Punto_Verde_En_Compras As Boolean,  _
                    ByVal Original_Punto_Verde_En_Ventas As Boolean,  _
                    ByVal Original_PrecioCosteBeneficio_PorArticulo_PorAlmacen As Decimal,  _
                    ByVal Original_PrecioCosteAlbaCompra_PorArticulo_PorAlmacen As Decimal,  _
                    ByVal Original_Num_Decimales_Precio_Venta As Decimal,  _
                    ByVal Original_Num_Decimales_Unidades_Venta As Decimal,  _
                    ByVal Original_Control_Numeracion_Vales As Boolean,  _
                    ByVal Original_SerieFacturacion_Por_Defecto As String,  _
                    ByVal Original_SerieCompras_Por_Defecto As String,  _
                    ByVal Original_Plu_Entregas_Cta_Encargos As Decimal,  _
                    ByVal Original_Activar_NumerosDeSerie As Boolean,  _
                    ByVal Original_Numero_Consumiciones As Decimal,  _
                    ByVal Original_Tipo_Impresion_Informes As Decimal,  _
                    ByVal Original_CierreCentralizado_ImpresionDINA4 As Boolean,  _
                    ByVal Original_CierreCentralizado_ImpresoraInformes As Decimal,  _
                    ByVal Original_CierreCentralizado_HoraInformes As Boolean,  _
                    ByVal Original_CierreCentralizado_ListarInformesPor As Decimal,  _
                    ByVal Original_Entradas_RelacionesPublicas As Boolean,  _
                    ByVal Original_Consumiciones As Boolean,  _
                    ByVal Original_Suplementos As Boolean,  _
                    ByVal Original_Aperturas_Cajon As Boolean,  _
                    ByVal Original_Proporciones As Boolean,  _
                    ByVal Original_Margenes As Boolean,  _
                    ByVal Original_Doc_Empleado_Resumido As Boolean,  _
                    ByVal Original_Opc_Consumiciones As Boolean,  _
                    ByVal Original_Visualizar_Coste_EnVenta As Boolean,  _
                    ByVal Original_Visualizar_Beneficio_EnVenta As Boolean,  _
                    ByVal Original_Visualizar_Unidades_EnComprobacionStock As Boolean,  _
                    ByVal Original_Avisar_Salida_Handy As Decimal,  _
                    ByVal Original_Control_Acceso_Clientes As Boolean,  _
                    ByVal Original_Plus_Productos_Servicios As Boolean,  _
                    ByVal Original_Exportar_ComprobacionStock As Decimal,  _
                    ByVal Original_Detalle_PlusTyC As Boolean,  _
                    ByVal Original_Plus_Por_Salones As Boolean,  _
                    ByVal Original_Num_Plus_por_Salon As Boolean,  _
                    ByVal Original_Num_AperturasCajon_Detallado As Boolean,  _
                    ByVal Original_Num_DiasSemana As Boolean,  _
                    ByVal Original_TotalVentas As Boolean,  _
                    ByVal Original_IvaAbonos As Boolean,  _
                    ByVal Original_Activar_Idioma_Venta_Carta As Boolean,  _
                    ByVal Original_Descripcion_Idioma1 As String,  _
                    ByVal Original_Descripcion_Idioma2 As String,  _
                    ByVal Original_Descripcion_Idioma3 As String,  _
                    ByVal Original_Descripcion_Idioma4 As String,  _
                    ByVal Original_Idioma1_Activo As Boolean,  _
                    ByVal Original_Idioma2_Activo As Boolean,  _
                    ByVal Original_Idioma3_Activo As Boolean,  _
                    ByVal Original_Idioma4_Activo As Boolean,  _
                    ByVal Original_Ruta_Bandera_Idioma1 As String,  _
                    ByVal Original_Ruta_Bandera_Idioma2 As String,  _
                    ByVal Original_Ruta_Bandera_Idioma3 As String,  _
                    ByVal Original_Ruta_Bandera_Idioma4 As String,  _
                    ByVal Original_CajaTerminales As Boolean,  _
                    ByVal Original_InvitacionesMotivos As Boolean,  _
                    ByVal Original_Activar_Idiomas_EnDocumentos As Boolean,  _
                    ByVal Original_AvisarEnTpv_StockNegativo As Boolean,  _
                    ByVal Original_InvitacionesMotivosAgrupado As Boolean,  _
                    ByVal Original_Productos_Servicios_Empleados As Boolean,  _
                    ByVal Original_NoSumarImporteEnCaja_ValesRecibidos As Boolean,  _
                    ByVal Original_Departamentos_Empleados As Boolean,  _
                    ByVal Original_InfDepartamentos_Empleados As Boolean,  _
                    ByVal Original_DiferenciaPrecios As Boolean,  _
                    ByVal Original_Opcion_Buscador As Decimal,  _
                    ByVal Original_Comisiones_Repartidores As Boolean,  _
                    ByVal Original_Comisiones_Plus_Repartidores As Boolean,  _
                    ByVal Original_Activar_Demo_Vending As Boolean,  _
                    ByVal Original_MultiCajon As Decimal,  _
                    ByVal Original_NoVerderBonos_SinClienteAsignado As Boolean,  _
                    ByVal Original_EntradaCiegaAlbaC As Boolean,  _
                    ByVal Original_PedirFechaEncargosPan As Boolean,  _
                    ByVal Original_UnificarClientesSDO As Boolean,  _
                    ByVal Original_Activar_Demo_Jalsavelnda As Boolean,  _
                    ByVal Original_Diseno_Reservas_Hosteleria As String,  _
                    ByVal Original_EnPlus_HeredarColorDepar As Boolean,  _
                    ByVal Original_Traspasos As Boolean,  _
                    ByVal Original_Traspasos_Mesas As Boolean,  _
                    ByVal Original_Descripcion_ACuenta As String,  _
                    ByVal Original_LineasDetalle_CajonAutom As Boolean,  _
                    ByVal Original_Color_Tecla_Base As Integer,  _
                    ByVal Original_Color_Tecla_Texto As Integer,  _
                    ByVal Original_NoAbrirCaja_SiFechaSiatemaDiferente As Boolean,  _
                    ByVal Original_EmpleadosCierres As Boolean,  _
                    ByVal Original_PreguntarEnviarEmail_AlCrearCliente_Pel As Boolean,  _
                    ByVal Original_DocumentosConComprobante As Boolean,  _
                    ByVal Original_EnSeparacionDeMesas_Tpv As Decimal,  _
                    ByVal Original_EnDivisionDeMesas_Tpv As Decimal,  _
                    ByVal Original_ActivarReservas As Decimal,  _
                    ByVal Original_Opciones_NumeracionInformes As Integer,  _
                    ByVal Original_NumeroReferenciaAnulaciones As Decimal,  _
                    ByVal Original_Sincronizacion_NombreMaquinaAgente As String,  _
                    ByVal Original_Sincronizacion_IPAgenteRemoto As String,  _
                    ByVal Original_Sincronizacion_PuertoAgenteRemoto As Decimal,  _
                    ByVal Original_Sincronizacion_IDBaseDatos As String,  _
                    ByVal Original_Sincronizacion_Activar As Boolean,  _
                    ByVal Original_Sincronizacion_TokenAcceso As String,  _
                    ByVal Original_Sincronizacion_IntervaloEnvio As Decimal,  _
                    ByVal Original_Sincronizacion_IntervaloRecepcion As Decimal,  _
                    ByVal Original_Sincronizacion_DescripcionBD As String,  _
                    ByVal Original_NumComandaWeblink As Integer,  _
                    ByVal Original_ControlFiscalActivo As Boolean,  _
                    ByVal Original_NuevaNumeracionInformes As String,  _
                    ByVal Original_ABC_PlusDepartamentos As Boolean,  _
                    ByVal Original_NuevaConfigInformes As String,  _
                    ByVal Original_ImporteMaximoFacturarComanda As Decimal,  _
                    ByVal Original_NoHacerFacturasGestion_SiFechaSistemaDiferente As Boolean,  _
                    ByVal Original_TipoActualizacionAutomaticaDatosRed As Integer,  _
                    ByVal Original_TipoActualizacionDocumentosComu As Integer,  _
                    ByVal Original_ControlFiscalTipo As Integer,  _
                    ByVal Original_NIF_EmisorPorDefecto As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Tipo_Precio_Desglose_Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Abc_Plus,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Plus_Dtos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Plus_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Departamento_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Departamentos_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Departamentos_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Departamentos_Desglosado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Plus_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Plus_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Plus_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Plus_Depar_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Plus_Depar_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Plus_Depar_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Plus_Desglosado,Boolean)
            If (Nombre_Impuesto_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Impuesto_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Nombre_Impuesto_Largo,String)
            End If
            If (Nombre_Impuesto_Corto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Impuesto_Corto")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Nombre_Impuesto_Corto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Apuntes_Caja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Tickets_Barra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Tickets_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Facturas_Albaranes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Resumen_Total,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(InfDepar_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(InfDepar_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(InfDepar_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(InfPlus_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(InfPlus_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(InfPlus_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(InfPlus_Depar_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(InfPlus_Depar_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(InfPlus_Depar_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Horas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Detalle_Horas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Articulos_Horas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Seguimiento_Articulo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Anulaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Resumen_Diario,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Total_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Arqueo_Caja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Abonos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Comisiones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Comisiones_Plus,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Traspaso_Hotel,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Facturas_Pendientes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Invitaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Propinas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Invitaciones_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Menus,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Tickedts_Agrupados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Descuentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Resumen_Iva,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(InfPlus_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Plus_Descuentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Tickets_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(InfAbc_Plus,Boolean)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Combinados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Agrupacion_Plus,Boolean)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Packs,Boolean)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(InfDepar_Desglosado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(InfPlus_Desglosados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Dias_Semana,Boolean)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Anulaciones_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Caja_Por_Conceptos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Albaranes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Caja_Fra_Detallado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Tiempo_Apertura_Mesas_Anterior,Date)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Tiempo_Cierre_Mesas,Date)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Impresora_Informes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Impresora_Cajon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Informes_Codigo_Desc,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Hora_Informes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Impresora_CintaControl,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Usar_ParamGeneral_ParamTerminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Numero_Cocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Digitos_Numero_Cocina,Decimal)
            If (Agrupacion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Agrupacion1")
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Agrupacion1,String)
            End If
            If (Agrupacion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Agrupacion2")
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Agrupacion2,String)
            End If
            If (Agrupacion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Agrupacion3")
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Agrupacion3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Omitir_Unid_Act_Almacen,Boolean)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Tipo_Control_Stock,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Act_Stock_Recibir_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Activar_Fidelizacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Facturas_Rectificativas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Num_Comanda_SDO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Tipo_Oferta_SDO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Tipo_Precio_Oferta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Dto_Oferta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Aplicar_OfertaSDO_En_Tickets,Boolean)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Usar_DirecTel_En_Comandas_SDO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Al_Cerrar_Dia_Con_Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Al_Cerrar_Dia_Sin_Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Precio_Mitades_Fastfood,Decimal)
            If (Inicio_Cta_Clientes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inicio_Cta_Clientes")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Inicio_Cta_Clientes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Digitos_Cta_Clientes,Decimal)
            If (Inicio_Cta_Proveedores Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inicio_Cta_Proveedores")
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Inicio_Cta_Proveedores,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Digitos_Cta_Proveedores,Decimal)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Abonos_Documentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Activar_Trazabilidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Punto_Verde_En_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Punto_Verde_En_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(PrecioCosteBeneficio_PorArticulo_PorAlmacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(PrecioCosteAlbaCompra_PorArticulo_PorAlmacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Num_Decimales_Precio_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Num_Decimales_Unidades_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Control_Numeracion_Vales,Boolean)
            If (SerieFacturacion_Por_Defecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieFacturacion_Por_Defecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(SerieFacturacion_Por_Defecto,String)
            End If
            If (SerieCompras_Por_Defecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieCompras_Por_Defecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(SerieCompras_Por_Defecto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Plu_Entregas_Cta_Encargos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Activar_NumerosDeSerie,Boolean)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Numero_Consumiciones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Tipo_Impresion_Informes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(CierreCentralizado_ImpresionDINA4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(CierreCentralizado_ImpresoraInformes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(CierreCentralizado_HoraInformes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(CierreCentralizado_ListarInformesPor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Entradas_RelacionesPublicas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Consumiciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Suplementos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Aperturas_Cajon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Proporciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Margenes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Doc_Empleado_Resumido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Opc_Consumiciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Visualizar_Coste_EnVenta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Visualizar_Beneficio_EnVenta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Visualizar_Unidades_EnComprobacionStock,Boolean)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Avisar_Salida_Handy,Decimal)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Control_Acceso_Clientes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Plus_Productos_Servicios,Boolean)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Exportar_ComprobacionStock,Decimal)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Detalle_PlusTyC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Plus_Por_Salones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Num_Plus_por_Salon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Num_AperturasCajon_Detallado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Num_DiasSemana,Boolean)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(TotalVentas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(IvaAbonos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Activar_Idioma_Venta_Carta,Boolean)
            If (Descripcion_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Descripcion_Idioma1,String)
            End If
            If (Descripcion_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Descripcion_Idioma2,String)
            End If
            If (Descripcion_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Descripcion_Idioma3,String)
            End If
            If (Descripcion_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Descripcion_Idioma4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Idioma1_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Idioma2_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Idioma3_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Idioma4_Activo,Boolean)
            If (Ruta_Bandera_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Bandera_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Ruta_Bandera_Idioma1,String)
            End If
            If (Ruta_Bandera_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Bandera_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Ruta_Bandera_Idioma2,String)
            End If
            If (Ruta_Bandera_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Bandera_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Ruta_Bandera_Idioma3,String)
            End If
            If (Ruta_Bandera_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Bandera_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Ruta_Bandera_Idioma4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(CajaTerminales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(InvitacionesMotivos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Activar_Idiomas_EnDocumentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(AvisarEnTpv_StockNegativo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(InvitacionesMotivosAgrupado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Productos_Servicios_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(NoSumarImporteEnCaja_ValesRecibidos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Departamentos_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(InfDepartamentos_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(DiferenciaPrecios,Boolean)
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Opcion_Buscador,Decimal)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Comisiones_Repartidores,Boolean)
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Comisiones_Plus_Repartidores,Boolean)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Activar_Demo_Vending,Boolean)
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(MultiCajon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(NoVerderBonos_SinClienteAsignado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(EntradaCiegaAlbaC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(PedirFechaEncargosPan,Boolean)
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(UnificarClientesSDO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Activar_Demo_Jalsavelnda,Boolean)
            If (Diseno_Reservas_Hosteleria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Reservas_Hosteleria")
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Diseno_Reservas_Hosteleria,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(EnPlus_HeredarColorDepar,Boolean)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Traspasos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Traspasos_Mesas,Boolean)
            If (Descripcion_ACuenta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_ACuenta")
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Descripcion_ACuenta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(LineasDetalle_CajonAutom,Boolean)
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Color_Tecla_Base,Integer)
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Color_Tecla_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(NoAbrirCaja_SiFechaSiatemaDiferente,Boolean)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(EmpleadosCierres,Boolean)
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(PreguntarEnviarEmail_AlCrearCliente_Pel,Boolean)
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(DocumentosConComprobante,Boolean)
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(EnSeparacionDeMesas_Tpv,Decimal)
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(EnDivisionDeMesas_Tpv,Decimal)
            Me.Adapter.UpdateCommand.Parameters(189).Value = CType(ActivarReservas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Opciones_NumeracionInformes,Integer)
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(NumeroReferenciaAnulaciones,Decimal)
            If (Sincronizacion_NombreMaquinaAgente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sincronizacion_NombreMaquinaAgente")
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Sincronizacion_NombreMaquinaAgente,String)
            End If
            If (Sincronizacion_IPAgenteRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sincronizacion_IPAgenteRemoto")
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Sincronizacion_IPAgenteRemoto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Sincronizacion_PuertoAgenteRemoto,Decimal)
            If (Sincronizacion_IDBaseDatos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sincronizacion_IDBaseDatos")
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Sincronizacion_IDBaseDatos,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Sincronizacion_Activar,Boolean)
            If (Sincronizacion_TokenAcceso Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sincronizacion_TokenAcceso")
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Sincronizacion_TokenAcceso,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Sincronizacion_IntervaloEnvio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Sincronizacion_IntervaloRecepcion,Decimal)
            If (Sincronizacion_DescripcionBD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sincronizacion_DescripcionBD")
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Sincronizacion_DescripcionBD,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(201).Value = CType(NumComandaWeblink,Integer)
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(ControlFiscalActivo,Boolean)
            If (NuevaNumeracionInformes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NuevaNumeracionInformes")
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(NuevaNumeracionInformes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(ABC_PlusDepartamentos,Boolean)
            If (NuevaConfigInformes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NuevaConfigInformes")
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(NuevaConfigInformes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(ImporteMaximoFacturarComanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(207).Value = CType(NoHacerFacturasGestion_SiFechaSistemaDiferente,Boolean)
            Me.Adapter.UpdateCommand.Parameters(208).Value = CType(TipoActualizacionAutomaticaDatosRed,Integer)
            Me.Adapter.UpdateCommand.Parameters(209).Value = CType(TipoActualizacionDocumentosComu,Integer)
            Me.Adapter.UpdateCommand.Parameters(210).Value = CType(ControlFiscalTipo,Integer)
            If (NIF_EmisorPorDefecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIF_EmisorPorDefecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(NIF_EmisorPorDefecto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_Tipo_Precio_Desglose_Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_Abc_Plus,Boolean)
            Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_Plus_Dtos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_Plus_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_Departamento_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_Departamentos_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_Departamentos_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Departamentos_Desglosado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_Plus_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_Plus_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_Plus_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Plus_Depar_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_Plus_Depar_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_Plus_Depar_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_Plus_Desglosado,Boolean)
            If (Original_Nombre_Impuesto_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Impuesto_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_Nombre_Impuesto_Largo,String)
            End If
            If (Original_Nombre_Impuesto_Corto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Impuesto_Corto")
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_Nombre_Impuesto_Corto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_Apuntes_Caja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_Tickets_Barra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_Tickets_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_Facturas_Albaranes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_Resumen_Total,Boolean)
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_InfDepar_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_InfDepar_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_InfDepar_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_InfPlus_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_InfPlus_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_InfPlus_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_InfPlus_Depar_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_InfPlus_Depar_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_InfPlus_Depar_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_Horas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_Detalle_Horas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_Articulos_Horas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_Seguimiento_Articulo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_Anulaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_Resumen_Diario,Boolean)
            Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_Total_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_Arqueo_Caja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_Abonos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_Comisiones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_Comisiones_Plus,Boolean)
            Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_Traspaso_Hotel,Boolean)
            Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_Facturas_Pendientes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_Invitaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_Propinas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_Invitaciones_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_Menus,Boolean)
            Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_Tickedts_Agrupados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_Descuentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(267).Value = CType(Original_Resumen_Iva,Boolean)
            Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_InfPlus_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(269).Value = CType(Original_Plus_Descuentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_Tickets_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(271).Value = CType(Original_InfAbc_Plus,Boolean)
            Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_Combinados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(273).Value = CType(Original_Agrupacion_Plus,Boolean)
            Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_Packs,Boolean)
            Me.Adapter.UpdateCommand.Parameters(275).Value = CType(Original_InfDepar_Desglosado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_InfPlus_Desglosados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(277).Value = CType(Original_Dias_Semana,Boolean)
            Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_Anulaciones_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(279).Value = CType(Original_Caja_Por_Conceptos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_Albaranes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(281).Value = CType(Original_Caja_Fra_Detallado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_Tiempo_Apertura_Mesas_Anterior,Date)
            Me.Adapter.UpdateCommand.Parameters(283).Value = CType(Original_Tiempo_Cierre_Mesas,Date)
            Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_Impresora_Informes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(285).Value = CType(Original_Impresora_Cajon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_Informes_Codigo_Desc,Decimal)
            Me.Adapter.UpdateCommand.Parameters(287).Value = CType(Original_Hora_Informes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_Impresora_CintaControl,Decimal)
            Me.Adapter.UpdateCommand.Parameters(289).Value = CType(Original_Usar_ParamGeneral_ParamTerminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_Numero_Cocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(291).Value = CType(Original_Digitos_Numero_Cocina,Decimal)
            If (Original_Agrupacion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Agrupacion1")
            Else
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_Agrupacion1,String)
            End If
            If (Original_Agrupacion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Agrupacion2")
            Else
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(Original_Agrupacion2,String)
            End If
            If (Original_Agrupacion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Agrupacion3")
            Else
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_Agrupacion3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(295).Value = CType(Original_Omitir_Unid_Act_Almacen,Boolean)
            Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_Tipo_Control_Stock,Decimal)
            Me.Adapter.UpdateCommand.Parameters(297).Value = CType(Original_Act_Stock_Recibir_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_Activar_Fidelizacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(299).Value = CType(Original_Facturas_Rectificativas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_Num_Comanda_SDO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(301).Value = CType(Original_Tipo_Oferta_SDO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_Tipo_Precio_Oferta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(303).Value = CType(Original_Dto_Oferta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Original_Aplicar_OfertaSDO_En_Tickets,Boolean)
            Me.Adapter.UpdateCommand.Parameters(305).Value = CType(Original_Usar_DirecTel_En_Comandas_SDO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Original_Al_Cerrar_Dia_Con_Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(307).Value = CType(Original_Al_Cerrar_Dia_Sin_Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Original_Precio_Mitades_Fastfood,Decimal)
            If (Original_Inicio_Cta_Clientes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inicio_Cta_Clientes")
            Else
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(Original_Inicio_Cta_Clientes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(310).Value = CType(Original_Digitos_Cta_Clientes,Decimal)
            If (Original_Inicio_Cta_Proveedores Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inicio_Cta_Proveedores")
            Else
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(Original_Inicio_Cta_Proveedores,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(312).Value = CType(Original_Digitos_Cta_Proveedores,Decimal)
            Me.Adapter.UpdateCommand.Parameters(313).Value = CType(Original_Abonos_Documentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(314).Value = CType(Original_Activar_Trazabilidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(315).Value = CType(Original_Punto_Verde_En_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(316).Value = CType(Original_Punto_Verde_En_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(317).Value = CType(Original_PrecioCosteBeneficio_PorArticulo_PorAlmacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Original_PrecioCosteAlbaCompra_PorArticulo_PorAlmacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(319).Value = CType(Original_Num_Decimales_Precio_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(320).Value = CType(Original_Num_Decimales_Unidades_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(321).Value = CType(Original_Control_Numeracion_Vales,Boolean)
            If (Original_SerieFacturacion_Por_Defecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieFacturacion_Por_Defecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_SerieFacturacion_Por_Defecto,String)
            End If
            If (Original_SerieCompras_Por_Defecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieCompras_Por_Defecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(Original_SerieCompras_Por_Defecto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_Plu_Entregas_Cta_Encargos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(325).Value = CType(Original_Activar_NumerosDeSerie,Boolean)
            Me.Adapter.UpdateCommand.Parameters(326).Value = CType(Original_Numero_Consumiciones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(327).Value = CType(Original_Tipo_Impresion_Informes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(328).Value = CType(Original_CierreCentralizado_ImpresionDINA4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(329).Value = CType(Original_CierreCentralizado_ImpresoraInformes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(330).Value = CType(Original_CierreCentralizado_HoraInformes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(331).Value = CType(Original_CierreCentralizado_ListarInformesPor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(332).Value = CType(Original_Entradas_RelacionesPublicas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(333).Value = CType(Original_Consumiciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(334).Value = CType(Original_Suplementos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(335).Value = CType(Original_Aperturas_Cajon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(336).Value = CType(Original_Proporciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(337).Value = CType(Original_Margenes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(338).Value = CType(Original_Doc_Empleado_Resumido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(339).Value = CType(Original_Opc_Consumiciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(340).Value = CType(Original_Visualizar_Coste_EnVenta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(341).Value = CType(Original_Visualizar_Beneficio_EnVenta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(342).Value = CType(Original_Visualizar_Unidades_EnComprobacionStock,Boolean)
            Me.Adapter.UpdateCommand.Parameters(343).Value = CType(Original_Avisar_Salida_Handy,Decimal)
            Me.Adapter.UpdateCommand.Parameters(344).Value = CType(Original_Control_Acceso_Clientes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(345).Value = CType(Original_Plus_Productos_Servicios,Boolean)
            Me.Adapter.UpdateCommand.Parameters(346).Value = CType(Original_Exportar_ComprobacionStock,Decimal)
            Me.Adapter.UpdateCommand.Parameters(347).Value = CType(Original_Detalle_PlusTyC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(348).Value = CType(Original_Plus_Por_Salones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(349).Value = CType(Original_Num_Plus_por_Salon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(350).Value = CType(Original_Num_AperturasCajon_Detallado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(351).Value = CType(Original_Num_DiasSemana,Boolean)
            Me.Adapter.UpdateCommand.Parameters(352).Value = CType(Original_TotalVentas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(353).Value = CType(Original_IvaAbonos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(354).Value = CType(Original_Activar_Idioma_Venta_Carta,Boolean)
            If (Original_Descripcion_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(Original_Descripcion_Idioma1,String)
            End If
            If (Original_Descripcion_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(Original_Descripcion_Idioma2,String)
            End If
            If (Original_Descripcion_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(Original_Descripcion_Idioma3,String)
            End If
            If (Original_Descripcion_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(Original_Descripcion_Idioma4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(359).Value = CType(Original_Idioma1_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(360).Value = CType(Original_Idioma2_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(361).Value = CType(Original_Idioma3_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(362).Value = CType(Original_Idioma4_Activo,Boolean)
            If (Original_Ruta_Bandera_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Bandera_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(Original_Ruta_Bandera_Idioma1,String)
            End If
            If (Original_Ruta_Bandera_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Bandera_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(Original_Ruta_Bandera_Idioma2,String)
            End If
            If (Original_Ruta_Bandera_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Bandera_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(Original_Ruta_Bandera_Idioma3,String)
            End If
            If (Original_Ruta_Bandera_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Bandera_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(Original_Ruta_Bandera_Idioma4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(367).Value = CType(Original_CajaTerminales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(368).Value = CType(Original_InvitacionesMotivos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(369).Value = CType(Original_Activar_Idiomas_EnDocumentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(370).Value = CType(Original_AvisarEnTpv_StockNegativo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(371).Value = CType(Original_InvitacionesMotivosAgrupado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(372).Value = CType(Original_Productos_Servicios_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(373).Value = CType(Original_NoSumarImporteEnCaja_ValesRecibidos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(374).Value = CType(Original_Departamentos_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(375).Value = CType(Original_InfDepartamentos_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(376).Value = CType(Original_DiferenciaPrecios,Boolean)
            Me.Adapter.UpdateCommand.Parameters(377).Value = CType(Original_Opcion_Buscador,Decimal)
            Me.Adapter.UpdateCommand.Parameters(378).Value = CType(Original_Comisiones_Repartidores,Boolean)
            Me.Adapter.UpdateCommand.Parameters(379).Value = CType(Original_Comisiones_Plus_Repartidores,Boolean)
            Me.Adapter.UpdateCommand.Parameters(380).Value = CType(Original_Activar_Demo_Vending,Boolean)
            Me.Adapter.UpdateCommand.Parameters(381).Value = CType(Original_MultiCajon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(382).Value = CType(Original_NoVerderBonos_SinClienteAsignado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(383).Value = CType(Original_EntradaCiegaAlbaC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(384).Value = CType(Original_PedirFechaEncargosPan,Boolean)
            Me.Adapter.UpdateCommand.Parameters(385).Value = CType(Original_UnificarClientesSDO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(386).Value = CType(Original_Activar_Demo_Jalsavelnda,Boolean)
            If (Original_Diseno_Reservas_Hosteleria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Reservas_Hosteleria")
            Else
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(Original_Diseno_Reservas_Hosteleria,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(388).Value = CType(Original_EnPlus_HeredarColorDepar,Boolean)
            Me.Adapter.UpdateCommand.Parameters(389).Value = CType(Original_Traspasos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(390).Value = CType(Original_Traspasos_Mesas,Boolean)
            If (Original_Descripcion_ACuenta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_ACuenta")
            Else
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(Original_Descripcion_ACuenta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(392).Value = CType(Original_LineasDetalle_CajonAutom,Boolean)
            Me.Adapter.UpdateCommand.Parameters(393).Value = CType(Original_Color_Tecla_Base,Integer)
            Me.Adapter.UpdateCommand.Parameters(394).Value = CType(Original_Color_Tecla_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(395).Value = CType(Original_NoAbrirCaja_SiFechaSiatemaDiferente,Boolean)
            Me.Adapter.UpdateCommand.Parameters(396).Value = CType(Original_EmpleadosCierres,Boolean)
            Me.Adapter.UpdateCommand.Parameters(397).Value = CType(Original_PreguntarEnviarEmail_AlCrearCliente_Pel,Boolean)
            Me.Adapter.UpdateCommand.Parameters(398).Value = CType(Original_DocumentosConComprobante,Boolean)
            Me.Adapter.UpdateCommand.Parameters(399).Value = CType(Original_EnSeparacionDeMesas_Tpv,Decimal)
            Me.Adapter.UpdateCommand.Parameters(400).Value = CType(Original_EnDivisionDeMesas_Tpv,Decimal)
            Me.Adapter.UpdateCommand.Parameters(401).Value = CType(Original_ActivarReservas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(402).Value = CType(Original_Opciones_NumeracionInformes,Integer)
            Me.Adapter.UpdateCommand.Parameters(403).Value = CType(Original_NumeroReferenciaAnulaciones,Decimal)
            If (Original_Sincronizacion_NombreMaquinaAgente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Sincronizacion_NombreMaquinaAgente")
            Else
                Me.Adapter.UpdateCommand.Parameters(404).Value = CType(Original_Sincronizacion_NombreMaquinaAgente,String)
            End If
            If (Original_Sincronizacion_IPAgenteRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Sincronizacion_IPAgenteRemoto")
            Else
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(Original_Sincronizacion_IPAgenteRemoto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(406).Value = CType(Original_Sincronizacion_PuertoAgenteRemoto,Decimal)
            If (Original_Sincronizacion_IDBaseDatos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Sincronizacion_IDBaseDatos")
            Else
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(Original_Sincronizacion_IDBaseDatos,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(408).Value = CType(Original_Sincronizacion_Activar,Boolean)
            If (Original_Sincronizacion_TokenAcceso Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Sincronizacion_TokenAcceso")
            Else
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(Original_Sincronizacion_TokenAcceso,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(410).Value = CType(Original_Sincronizacion_IntervaloEnvio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(411).Value = CType(Original_Sincronizacion_IntervaloRecepcion,Decimal)
            If (Original_Sincronizacion_DescripcionBD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Sincronizacion_DescripcionBD")
            Else
                Me.Adapter.UpdateCommand.Parameters(412).Value = CType(Original_Sincronizacion_DescripcionBD,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(413).Value = CType(Original_NumComandaWeblink,Integer)
            Me.Adapter.UpdateCommand.Parameters(414).Value = CType(Original_ControlFiscalActivo,Boolean)
            If (Original_NuevaNumeracionInformes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NuevaNumeracionInformes")
            Else
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(Original_NuevaNumeracionInformes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(416).Value = CType(Original_ABC_PlusDepartamentos,Boolean)
            If (Original_NuevaConfigInformes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NuevaConfigInformes")
            Else
                Me.Adapter.UpdateCommand.Parameters(417).Value = CType(Original_NuevaConfigInformes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(418).Value = CType(Original_ImporteMaximoFacturarComanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(419).Value = CType(Original_NoHacerFacturasGestion_SiFechaSistemaDiferente,Boolean)
            Me.Adapter.UpdateCommand.Parameters(420).Value = CType(Original_TipoActualizacionAutomaticaDatosRed,Integer)
            Me.Adapter.UpdateCommand.Parameters(421).Value = CType(Original_TipoActualizacionDocumentosComu,Integer)
            Me.Adapter.UpdateCommand.Parameters(422).Value = CType(Original_ControlFiscalTipo,Integer)
            If (Original_NIF_EmisorPorDefecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NIF_EmisorPorDefecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(423).Value = CType(Original_NIF_EmisorPorDefecto,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
