Option Strict Off
Option Explicit On

Namespace DsParamGeneralesTableAdapters
    
    Partial Public Class ParamGeneralesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Tipo_Precio_Desglose_Almacen As Decimal, ByVal Abc_Plus As Boolean, ByVal Plus_Dtos As Boolean, ByVal Plus_Empleados As Boolean, ByVal Departamento_Ventas As Boolean, ByVal Departamentos_Personal As Boolean, ByVal Departamentos_General As Boolean, ByVal Departamentos_Desglosado As Boolean, ByVal Plus_Venta As Boolean, ByVal Plus_Personal As Boolean, ByVal Plus_General As Boolean, ByVal Plus_Depar_Venta As Boolean, ByVal Plus_Depar_Personal As Boolean, ByVal Plus_Depar_General As Boolean, ByVal Plus_Desglosado As Boolean, ByVal Nombre_Impuesto_Largo As String, ByVal Nombre_Impuesto_Corto As String, ByVal Apuntes_Caja As Boolean, ByVal Tickets_Barra As Boolean, ByVal Tickets_Mesas As Boolean, ByVal Facturas_Albaranes As Boolean, ByVal Resumen_Total As Boolean, ByVal InfDepar_Ventas As Boolean, ByVal InfDepar_Personal As Boolean, ByVal InfDepar_General As Boolean, ByVal InfPlus_Venta As Boolean, ByVal InfPlus_Personal As Boolean, ByVal InfPlus_General As Boolean, ByVal InfPlus_Depar_Ventas As Boolean, ByVal InfPlus_Depar_Personal As Boolean, ByVal InfPlus_Depar_General As Boolean, ByVal Horas As Boolean, ByVal Detalle_Horas As Boolean, ByVal Articulos_Horas As Boolean, ByVal Seguimiento_Articulo As Boolean, ByVal Anulaciones As Boolean, ByVal Empleados As Boolean, ByVal Resumen_Diario As Boolean, ByVal Total_Ventas As Boolean, ByVal Arqueo_Caja As Boolean, ByVal Abonos As Boolean, ByVal Comisiones As Boolean, ByVal Comisiones_Plus As Boolean, ByVal Traspaso_Hotel As Boolean, ByVal Mesas As Boolean, ByVal Facturas_Pendientes As Boolean, ByVal Invitaciones As Boolean, ByVal Personal As Boolean, ByVal Propinas As Boolean, ByVal Invitaciones_Mesas As Boolean, ByVal Menus As Boolean, ByVal FastFood As Boolean, ByVal Tickedts_Agrupados As Boolean, ByVal Descuentos As Boolean, ByVal Resumen_Iva As Boolean, ByVal InfPlus_Empleados As Boolean, ByVal Plus_Descuentos As Boolean, ByVal Tickets_Empleados As Boolean, ByVal InfAbc_Plus As Boolean, ByVal Combinados As Boolean, ByVal Agrupacion_Plus As Boolean, ByVal Packs As Boolean, ByVal InfDepar_Desglosado As Boolean, ByVal InfPlus_Desglosados As Boolean, ByVal Dias_Semana As Boolean, ByVal Anulaciones_Mesas As Boolean, ByVal Caja_Por_Conceptos As Boolean, ByVal Albaranes As Boolean, ByVal Caja_Fra_Detallado As Boolean, ByVal Tiempo_Apertura_Mesas_Anterior As Date, ByVal Tiempo_Cierre_Mesas As Date, ByVal Impresora_Informes As Decimal, ByVal Impresora_Cajon As Decimal, ByVal Informes_Codigo_Desc As Decimal, ByVal Hora_Informes As Boolean, ByVal Impresora_CintaControl As Decimal, ByVal Usar_ParamGeneral_ParamTerminal As Decimal, ByVal Numero_Cocina As Decimal, ByVal Digitos_Numero_Cocina As Decimal, ByVal Agrupacion1 As String, ByVal Agrupacion2 As String, ByVal Agrupacion3 As String, ByVal Omitir_Unid_Act_Almacen As Boolean, ByVal Tipo_Control_Stock As Decimal, ByVal Act_Stock_Recibir_Comunicaciones As Boolean, ByVal Activar_Fidelizacion As Boolean, ByVal Facturas_Rectificativas As Boolean, ByVal Num_Comanda_SDO As Decimal, ByVal Tipo_Oferta_SDO As Decimal, ByVal Tipo_Precio_Oferta As Decimal, ByVal Dto_Oferta As Decimal, ByVal Aplicar_OfertaSDO_En_Tickets As Boolean, ByVal Usar_DirecTel_En_Comandas_SDO As Boolean, ByVal Al_Cerrar_Dia_Con_Turno As Decimal, ByVal Al_Cerrar_Dia_Sin_Turno As Decimal, ByVal Precio_Mitades_Fastfood As Decimal, ByVal Inicio_Cta_Clientes As String, ByVal Digitos_Cta_Clientes As Decimal, ByVal Inicio_Cta_Proveedores As String, ByVal Digitos_Cta_Proveedores As Decimal, ByVal Abonos_Documentos As Boolean, ByVal Activar_Trazabilidad As Boolean, ByVal Punto_Verde_En_Compras As Boolean, ByVal Punto_Verde_En_Ventas As Boolean, ByVal PrecioCosteBeneficio_PorArticulo_PorAlmacen As Decimal, ByVal PrecioCosteAlbaCompra_PorArticulo_PorAlmacen As Decimal, ByVal Num_Decimales_Precio_Venta As Decimal, ByVal Num_Decimales_Unidades_Venta As Decimal, ByVal Control_Numeracion_Vales As Boolean, ByVal SerieFacturacion_Por_Defecto As String, ByVal SerieCompras_Por_Defecto As String, ByVal Plu_Entregas_Cta_Encargos As Decimal, ByVal Activar_NumerosDeSerie As Boolean, ByVal Numero_Consumiciones As Decimal, ByVal Tipo_Impresion_Informes As Decimal, ByVal CierreCentralizado_ImpresionDINA4 As Boolean, ByVal CierreCentralizado_ImpresoraInformes As Decimal, ByVal CierreCentralizado_HoraInformes As Boolean, ByVal CierreCentralizado_ListarInformesPor As Decimal, ByVal Entradas_RelacionesPublicas As Boolean, ByVal Consumiciones As Boolean, ByVal Suplementos As Boolean, ByVal Aperturas_Cajon As Boolean, ByVal Proporciones As Boolean, ByVal Margenes As Boolean, ByVal Doc_Empleado_Resumido As Boolean, ByVal Opc_Consumiciones As Boolean, ByVal Visualizar_Coste_EnVenta As Boolean, ByVal Visualizar_Beneficio_EnVenta As Boolean, ByVal Visualizar_Unidades_EnComprobacionStock As Boolean, ByVal Avisar_Salida_Handy As Decimal, ByVal Control_Acceso_Clientes As Boolean, ByVal Plus_Productos_Servicios As Boolean, ByVal Exportar_ComprobacionStock As Decimal, ByVal Detalle_PlusTyC As Boolean, ByVal Plus_Por_Salones As Boolean, ByVal Num_Plus_por_Salon As Boolean, ByVal Num_AperturasCajon_Detallado As Boolean, ByVal Num_DiasSemana As Boolean, ByVal TotalVentas As Boolean, ByVal IvaAbonos As Boolean, ByVal Activar_Idioma_Venta_Carta As Boolean, ByVal Descripcion_Idioma1 As String, ByVal Descripcion_Idioma2 As String, ByVal Descripcion_Idioma3 As String, ByVal Descripcion_Idioma4 As String, ByVal Idioma1_Activo As Boolean, ByVal Idioma2_Activo As Boolean, ByVal Idioma3_Activo As Boolean, ByVal Idioma4_Activo As Boolean, ByVal Ruta_Bandera_Idioma1 As String, ByVal Ruta_Bandera_Idioma2 As String, ByVal Ruta_Bandera_Idioma3 As String, ByVal Ruta_Bandera_Idioma4 As String, ByVal CajaTerminales As Boolean, ByVal InvitacionesMotivos As Boolean, ByVal Activar_Idiomas_EnDocumentos As Boolean, ByVal AvisarEnTpv_StockNegativo As Boolean, ByVal InvitacionesMotivosAgrupado As Boolean, ByVal Productos_Servicios_Empleados As Boolean, ByVal NoSumarImporteEnCaja_ValesRecibidos As Boolean, ByVal Departamentos_Empleados As Boolean, ByVal InfDepartamentos_Empleados As Boolean, ByVal DiferenciaPrecios As Boolean, ByVal Opcion_Buscador As Decimal, ByVal Comisiones_Repartidores As Boolean, ByVal Comisiones_Plus_Repartidores As Boolean, ByVal Activar_Demo_Vending As Boolean, ByVal MultiCajon As Decimal, ByVal NoVerderBonos_SinClienteAsignado As Boolean, ByVal EntradaCiegaAlbaC As Boolean, ByVal PedirFechaEncargosPan As Boolean, ByVal UnificarClientesSDO As Boolean, ByVal Activar_Demo_Jalsavelnda As Boolean, ByVal Diseno_Reservas_Hosteleria As String, ByVal EnPlus_HeredarColorDepar As Boolean, ByVal Traspasos As Boolean, ByVal Traspasos_Mesas As Boolean, ByVal Descripcion_ACuenta As String, ByVal LineasDetalle_CajonAutom As Boolean, ByVal Color_Tecla_Base As Integer, ByVal Color_Tecla_Texto As Integer, ByVal NoAbrirCaja_SiFechaSiatemaDiferente As Boolean, ByVal EmpleadosCierres As Boolean, ByVal PreguntarEnviarEmail_AlCrearCliente_Pel As Boolean, ByVal DocumentosConComprobante As Boolean, ByVal EnSeparacionDeMesas_Tpv As Decimal, ByVal EnDivisionDeMesas_Tpv As Decimal, ByVal ActivarReservas As Decimal, ByVal Opciones_NumeracionInformes As Integer, ByVal NumeroReferenciaAnulaciones As Decimal, ByVal Sincronizacion_NombreMaquinaAgente As String, ByVal Sincronizacion_IPAgenteRemoto As String, ByVal Sincronizacion_PuertoAgenteRemoto As Decimal, ByVal Sincronizacion_IDBaseDatos As String, ByVal Sincronizacion_Activar As Boolean, ByVal Sincronizacion_TokenAcceso As String, ByVal Sincronizacion_IntervaloEnvio As Decimal, ByVal Sincronizacion_IntervaloRecepcion As Decimal, ByVal Sincronizacion_DescripcionBD As String, ByVal NumComandaWeblink As Integer, ByVal ControlFiscalActivo As Boolean, ByVal NuevaNumeracionInformes As String, ByVal ABC_PlusDepartamentos As Boolean, ByVal NuevaConfigInformes As String, ByVal ImporteMaximoFacturarComanda As Decimal, ByVal NoHacerFacturasGestion_SiFechaSistemaDiferente As Boolean, ByVal TipoActualizacionAutomaticaDatosRed As Integer, ByVal TipoActualizacionDocumentosComu As Integer, ByVal ControlFiscalTipo As Integer, ByVal NIF_EmisorPorDefecto As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Tipo_Precio_Desglose_Almacen,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Abc_Plus,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Plus_Dtos,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Plus_Empleados,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Departamento_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Departamentos_Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Departamentos_General,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Departamentos_Desglosado,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Plus_Venta,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Plus_Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Plus_General,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Plus_Depar_Venta,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Plus_Depar_Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Plus_Depar_General,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Plus_Desglosado,Boolean)
            If (Nombre_Impuesto_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Impuesto_Largo")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Nombre_Impuesto_Largo,String)
            End If
            If (Nombre_Impuesto_Corto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Impuesto_Corto")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Nombre_Impuesto_Corto,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Apuntes_Caja,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Tickets_Barra,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Tickets_Mesas,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Facturas_Albaranes,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Resumen_Total,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(InfDepar_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(InfDepar_Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(InfDepar_General,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(InfPlus_Venta,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(InfPlus_Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(InfPlus_General,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(InfPlus_Depar_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(InfPlus_Depar_Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(InfPlus_Depar_General,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Horas,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Detalle_Horas,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Articulos_Horas,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Seguimiento_Articulo,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Anulaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Empleados,Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Resumen_Diario,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Total_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Arqueo_Caja,Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Abonos,Boolean)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Comisiones,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Comisiones_Plus,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Traspaso_Hotel,Boolean)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(Mesas,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(Facturas_Pendientes,Boolean)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Invitaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Propinas,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Invitaciones_Mesas,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Menus,Boolean)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(FastFood,Boolean)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Tickedts_Agrupados,Boolean)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Descuentos,Boolean)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Resumen_Iva,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(InfPlus_Empleados,Boolean)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Plus_Descuentos,Boolean)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(Tickets_Empleados,Boolean)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(InfAbc_Plus,Boolean)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Combinados,Boolean)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(Agrupacion_Plus,Boolean)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(Packs,Boolean)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(InfDepar_Desglosado,Boolean)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(InfPlus_Desglosados,Boolean)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(Dias_Semana,Boolean)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(Anulaciones_Mesas,Boolean)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Caja_Por_Conceptos,Boolean)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Albaranes,Boolean)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(Caja_Fra_Detallado,Boolean)
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(Tiempo_Apertura_Mesas_Anterior,Date)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(Tiempo_Cierre_Mesas,Date)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(Impresora_Informes,Decimal)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(Impresora_Cajon,Decimal)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(Informes_Codigo_Desc,Decimal)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(Hora_Informes,Boolean)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(Impresora_CintaControl,Decimal)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(Usar_ParamGeneral_ParamTerminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(Numero_Cocina,Decimal)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(Digitos_Numero_Cocina,Decimal)
            If (Agrupacion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Agrupacion1")
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(Agrupacion1,String)
            End If
            If (Agrupacion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Agrupacion2")
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Agrupacion2,String)
            End If
            If (Agrupacion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Agrupacion3")
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(Agrupacion3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(Omitir_Unid_Act_Almacen,Boolean)
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(Tipo_Control_Stock,Decimal)
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(Act_Stock_Recibir_Comunicaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(Activar_Fidelizacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(Facturas_Rectificativas,Boolean)
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(Num_Comanda_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(Tipo_Oferta_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(90).Value = CType(Tipo_Precio_Oferta,Decimal)
            Me.Adapter.InsertCommand.Parameters(91).Value = CType(Dto_Oferta,Decimal)
            Me.Adapter.InsertCommand.Parameters(92).Value = CType(Aplicar_OfertaSDO_En_Tickets,Boolean)
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(Usar_DirecTel_En_Comandas_SDO,Boolean)
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(Al_Cerrar_Dia_Con_Turno,Decimal)
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(Al_Cerrar_Dia_Sin_Turno,Decimal)
            Me.Adapter.InsertCommand.Parameters(96).Value = CType(Precio_Mitades_Fastfood,Decimal)
            If (Inicio_Cta_Clientes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inicio_Cta_Clientes")
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(Inicio_Cta_Clientes,String)
            End If
            Me.Adapter.InsertCommand.Parameters(98).Value = CType(Digitos_Cta_Clientes,Decimal)
            If (Inicio_Cta_Proveedores Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inicio_Cta_Proveedores")
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(Inicio_Cta_Proveedores,String)
            End If
            Me.Adapter.InsertCommand.Parameters(100).Value = CType(Digitos_Cta_Proveedores,Decimal)
            Me.Adapter.InsertCommand.Parameters(101).Value = CType(Abonos_Documentos,Boolean)
            Me.Adapter.InsertCommand.Parameters(102).Value = CType(Activar_Trazabilidad,Boolean)
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(Punto_Verde_En_Compras,Boolean)
            Me.Adapter.InsertCommand.Parameters(104).Value = CType(Punto_Verde_En_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(105).Value = CType(PrecioCosteBeneficio_PorArticulo_PorAlmacen,Decimal)
            Me.Adapter.InsertCommand.Parameters(106).Value = CType(PrecioCosteAlbaCompra_PorArticulo_PorAlmacen,Decimal)
            Me.Adapter.InsertCommand.Parameters(107).Value = CType(Num_Decimales_Precio_Venta,Decimal)
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(Num_Decimales_Unidades_Venta,Decimal)
            Me.Adapter.InsertCommand.Parameters(109).Value = CType(Control_Numeracion_Vales,Boolean)
            If (SerieFacturacion_Por_Defecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieFacturacion_Por_Defecto")
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(SerieFacturacion_Por_Defecto,String)
            End If
            If (SerieCompras_Por_Defecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieCompras_Por_Defecto")
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(SerieCompras_Por_Defecto,String)
            End If
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(Plu_Entregas_Cta_Encargos,Decimal)
            Me.Adapter.InsertCommand.Parameters(113).Value = CType(Activar_NumerosDeSerie,Boolean)
            Me.Adapter.InsertCommand.Parameters(114).Value = CType(Numero_Consumiciones,Decimal)
            Me.Adapter.InsertCommand.Parameters(115).Value = CType(Tipo_Impresion_Informes,Decimal)
            Me.Adapter.InsertCommand.Parameters(116).Value = CType(CierreCentralizado_ImpresionDINA4,Boolean)
            Me.Adapter.InsertCommand.Parameters(117).Value = CType(CierreCentralizado_ImpresoraInformes,Decimal)
            Me.Adapter.InsertCommand.Parameters(118).Value = CType(CierreCentralizado_HoraInformes,Boolean)
            Me.Adapter.InsertCommand.Parameters(119).Value = CType(CierreCentralizado_ListarInformesPor,Decimal)
            Me.Adapter.InsertCommand.Parameters(120).Value = CType(Entradas_RelacionesPublicas,Boolean)
            Me.Adapter.InsertCommand.Parameters(121).Value = CType(Consumiciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(122).Value = CType(Suplementos,Boolean)
            Me.Adapter.InsertCommand.Parameters(123).Value = CType(Aperturas_Cajon,Boolean)
            Me.Adapter.InsertCommand.Parameters(124).Value = CType(Proporciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(125).Value = CType(Margenes,Boolean)
            Me.Adapter.InsertCommand.Parameters(126).Value = CType(Doc_Empleado_Resumido,Boolean)
            Me.Adapter.InsertCommand.Parameters(127).Value = CType(Opc_Consumiciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(128).Value = CType(Visualizar_Coste_EnVenta,Boolean)
            Me.Adapter.InsertCommand.Parameters(129).Value = CType(Visualizar_Beneficio_EnVenta,Boolean)
            Me.Adapter.InsertCommand.Parameters(130).Value = CType(Visualizar_Unidades_EnComprobacionStock,Boolean)
            Me.Adapter.InsertCommand.Parameters(131).Value = CType(Avisar_Salida_Handy,Decimal)
            Me.Adapter.InsertCommand.Parameters(132).Value = CType(Control_Acceso_Clientes,Boolean)
            Me.Adapter.InsertCommand.Parameters(133).Value = CType(Plus_Productos_Servicios,Boolean)
            Me.Adapter.InsertCommand.Parameters(134).Value = CType(Exportar_ComprobacionStock,Decimal)
            Me.Adapter.InsertCommand.Parameters(135).Value = CType(Detalle_PlusTyC,Boolean)
            Me.Adapter.InsertCommand.Parameters(136).Value = CType(Plus_Por_Salones,Boolean)
            Me.Adapter.InsertCommand.Parameters(137).Value = CType(Num_Plus_por_Salon,Boolean)
            Me.Adapter.InsertCommand.Parameters(138).Value = CType(Num_AperturasCajon_Detallado,Boolean)
            Me.Adapter.InsertCommand.Parameters(139).Value = CType(Num_DiasSemana,Boolean)
            Me.Adapter.InsertCommand.Parameters(140).Value = CType(TotalVentas,Boolean)
            Me.Adapter.InsertCommand.Parameters(141).Value = CType(IvaAbonos,Boolean)
            Me.Adapter.InsertCommand.Parameters(142).Value = CType(Activar_Idioma_Venta_Carta,Boolean)
            If (Descripcion_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma1")
            Else
                Me.Adapter.InsertCommand.Parameters(143).Value = CType(Descripcion_Idioma1,String)
            End If
            If (Descripcion_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma2")
            Else
                Me.Adapter.InsertCommand.Parameters(144).Value = CType(Descripcion_Idioma2,String)
            End If
            If (Descripcion_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma3")
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(Descripcion_Idioma3,String)
            End If
            If (Descripcion_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma4")
            Else
                Me.Adapter.InsertCommand.Parameters(146).Value = CType(Descripcion_Idioma4,String)
            End If
            Me.Adapter.InsertCommand.Parameters(147).Value = CType(Idioma1_Activo,Boolean)
            Me.Adapter.InsertCommand.Parameters(148).Value = CType(Idioma2_Activo,Boolean)
            Me.Adapter.InsertCommand.Parameters(149).Value = CType(Idioma3_Activo,Boolean)
            Me.Adapter.InsertCommand.Parameters(150).Value = CType(Idioma4_Activo,Boolean)
            If (Ruta_Bandera_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Bandera_Idioma1")
            Else
                Me.Adapter.InsertCommand.Parameters(151).Value = CType(Ruta_Bandera_Idioma1,String)
            End If
            If (Ruta_Bandera_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Bandera_Idioma2")
            Else
                Me.Adapter.InsertCommand.Parameters(152).Value = CType(Ruta_Bandera_Idioma2,String)
            End If
            If (Ruta_Bandera_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Bandera_Idioma3")
            Else
                Me.Adapter.InsertCommand.Parameters(153).Value = CType(Ruta_Bandera_Idioma3,String)
            End If
            If (Ruta_Bandera_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Bandera_Idioma4")
            Else
                Me.Adapter.InsertCommand.Parameters(154).Value = CType(Ruta_Bandera_Idioma4,String)
            End If
            Me.Adapter.InsertCommand.Parameters(155).Value = CType(CajaTerminales,Boolean)
            Me.Adapter.InsertCommand.Parameters(156).Value = CType(InvitacionesMotivos,Boolean)
            Me.Adapter.InsertCommand.Parameters(157).Value = CType(Activar_Idiomas_EnDocumentos,Boolean)
            Me.Adapter.InsertCommand.Parameters(158).Value = CType(AvisarEnTpv_StockNegativo,Boolean)
            Me.Adapter.InsertCommand.Parameters(159).Value = CType(InvitacionesMotivosAgrupado,Boolean)
            Me.Adapter.InsertCommand.Parameters(160).Value = CType(Productos_Servicios_Empleados,Boolean)
            Me.Adapter.InsertCommand.Parameters(161).Value = CType(NoSumarImporteEnCaja_ValesRecibidos,Boolean)
            Me.Adapter.InsertCommand.Parameters(162).Value = CType(Departamentos_Empleados,Boolean)
            Me.Adapter.InsertCommand.Parameters(163).Value = CType(InfDepartamentos_Empleados,Boolean)
            Me.Adapter.InsertCommand.Parameters(164).Value = CType(DiferenciaPrecios,Boolean)
            Me.Adapter.InsertCommand.Parameters(165).Value = CType(Opcion_Buscador,Decimal)
            Me.Adapter.InsertCommand.Parameters(166).Value = CType(Comisiones_Repartidores,Boolean)
            Me.Adapter.InsertCommand.Parameters(167).Value = CType(Comisiones_Plus_Repartidores,Boolean)
            Me.Adapter.InsertCommand.Parameters(168).Value = CType(Activar_Demo_Vending,Boolean)
            Me.Adapter.InsertCommand.Parameters(169).Value = CType(MultiCajon,Decimal)
            Me.Adapter.InsertCommand.Parameters(170).Value = CType(NoVerderBonos_SinClienteAsignado,Boolean)
            Me.Adapter.InsertCommand.Parameters(171).Value = CType(EntradaCiegaAlbaC,Boolean)
            Me.Adapter.InsertCommand.Parameters(172).Value = CType(PedirFechaEncargosPan,Boolean)
            Me.Adapter.InsertCommand.Parameters(173).Value = CType(UnificarClientesSDO,Boolean)
            Me.Adapter.InsertCommand.Parameters(174).Value = CType(Activar_Demo_Jalsavelnda,Boolean)
            If (Diseno_Reservas_Hosteleria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Reservas_Hosteleria")
            Else
                Me.Adapter.InsertCommand.Parameters(175).Value = CType(Diseno_Reservas_Hosteleria,String)
            End If
            Me.Adapter.InsertCommand.Parameters(176).Value = CType(EnPlus_HeredarColorDepar,Boolean)
            Me.Adapter.InsertCommand.Parameters(177).Value = CType(Traspasos,Boolean)
            Me.Adapter.InsertCommand.Parameters(178).Value = CType(Traspasos_Mesas,Boolean)
            If (Descripcion_ACuenta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_ACuenta")
            Else
                Me.Adapter.InsertCommand.Parameters(179).Value = CType(Descripcion_ACuenta,String)
            End If
            Me.Adapter.InsertCommand.Parameters(180).Value = CType(LineasDetalle_CajonAutom,Boolean)
            Me.Adapter.InsertCommand.Parameters(181).Value = CType(Color_Tecla_Base,Integer)
            Me.Adapter.InsertCommand.Parameters(182).Value = CType(Color_Tecla_Texto,Integer)
            Me.Adapter.InsertCommand.Parameters(183).Value = CType(NoAbrirCaja_SiFechaSiatemaDiferente,Boolean)
            Me.Adapter.InsertCommand.Parameters(184).Value = CType(EmpleadosCierres,Boolean)
            Me.Adapter.InsertCommand.Parameters(185).Value = CType(PreguntarEnviarEmail_AlCrearCliente_Pel,Boolean)
            Me.Adapter.InsertCommand.Parameters(186).Value = CType(DocumentosConComprobante,Boolean)
            Me.Adapter.InsertCommand.Parameters(187).Value = CType(EnSeparacionDeMesas_Tpv,Decimal)
            Me.Adapter.InsertCommand.Parameters(188).Value = CType(EnDivisionDeMesas_Tpv,Decimal)
            Me.Adapter.InsertCommand.Parameters(189).Value = CType(ActivarReservas,Decimal)
            Me.Adapter.InsertCommand.Parameters(190).Value = CType(Opciones_NumeracionInformes,Integer)
            Me.Adapter.InsertCommand.Parameters(191).Value = CType(NumeroReferenciaAnulaciones,Decimal)
            If (Sincronizacion_NombreMaquinaAgente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sincronizacion_NombreMaquinaAgente")
            Else
                Me.Adapter.InsertCommand.Parameters(192).Value = CType(Sincronizacion_NombreMaquinaAgente,String)
            End If
            If (Sincronizacion_IPAgenteRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sincronizacion_IPAgenteRemoto")
            Else
                Me.Adapter.InsertCommand.Parameters(193).Value = CType(Sincronizacion_IPAgenteRemoto,String)
            End If
            Me.Adapter.InsertCommand.Parameters(194).Value = CType(Sincronizacion_PuertoAgenteRemoto,Decimal)
            If (Sincronizacion_IDBaseDatos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sincronizacion_IDBaseDatos")
            Else
                Me.Adapter.InsertCommand.Parameters(195).Value = CType(Sincronizacion_IDBaseDatos,String)
            End If
            Me.Adapter.InsertCommand.Parameters(196).Value = CType(Sincronizacion_Activar,Boolean)
            If (Sincronizacion_TokenAcceso Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sincronizacion_TokenAcceso")
            Else
                Me.Adapter.InsertCommand.Parameters(197).Value = CType(Sincronizacion_TokenAcceso,String)
            End If
            Me.Adapter.InsertCommand.Parameters(198).Value = CType(Sincronizacion_IntervaloEnvio,Decimal)
            Me.Adapter.InsertCommand.Parameters(199).Value = CType(Sincronizacion_IntervaloRecepcion,Decimal)
            If (Sincronizacion_DescripcionBD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sincronizacion_DescripcionBD")
            Else
                Me.Adapter.InsertCommand.Parameters(200).Value = CType(Sincronizacion_DescripcionBD,String)
            End If
            Me.Adapter.InsertCommand.Parameters(201).Value = CType(NumComandaWeblink,Integer)
            Me.Adapter.InsertCommand.Parameters(202).Value = CType(ControlFiscalActivo,Boolean)
            If (NuevaNumeracionInformes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NuevaNumeracionInformes")
            Else
                Me.Adapter.InsertCommand.Parameters(203).Value = CType(NuevaNumeracionInformes,String)
            End If
            Me.Adapter.InsertCommand.Parameters(204).Value = CType(ABC_PlusDepartamentos,Boolean)
            If (NuevaConfigInformes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NuevaConfigInformes")
            Else
                Me.Adapter.InsertCommand.Parameters(205).Value = CType(NuevaConfigInformes,String)
            End If
            Me.Adapter.InsertCommand.Parameters(206).Value = CType(ImporteMaximoFacturarComanda,Decimal)
            Me.Adapter.InsertCommand.Parameters(207).Value = CType(NoHacerFacturasGestion_SiFechaSistemaDiferente,Boolean)
            Me.Adapter.InsertCommand.Parameters(208).Value = CType(TipoActualizacionAutomaticaDatosRed,Integer)
            Me.Adapter.InsertCommand.Parameters(209).Value = CType(TipoActualizacionDocumentosComu,Integer)
            Me.Adapter.InsertCommand.Parameters(210).Value = CType(ControlFiscalTipo,Integer)
            If (NIF_EmisorPorDefecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIF_EmisorPorDefecto")
            Else
                Me.Adapter.InsertCommand.Parameters(211).Value = CType(NIF_EmisorPorDefecto,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
End Namespace
