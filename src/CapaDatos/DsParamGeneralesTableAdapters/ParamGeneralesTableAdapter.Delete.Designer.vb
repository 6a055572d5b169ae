Namespace DsParamGeneralesTableAdapters
    
    Partial Public Class ParamGeneralesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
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
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Tipo_Precio_Desglose_Almacen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Abc_Plus,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Plus_Dtos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Plus_Empleados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Departamento_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Departamentos_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Departamentos_General,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Departamentos_Desglosado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Plus_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Plus_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Plus_General,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Plus_Depar_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Plus_Depar_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Plus_Depar_General,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Plus_Desglosado,Boolean)
            If (Original_Nombre_Impuesto_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Impuesto_Largo")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Nombre_Impuesto_Largo,String)
            End If
            If (Original_Nombre_Impuesto_Corto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Impuesto_Corto")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Nombre_Impuesto_Corto,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Apuntes_Caja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Tickets_Barra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Tickets_Mesas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Facturas_Albaranes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Resumen_Total,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_InfDepar_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_InfDepar_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_InfDepar_General,Boolean)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_InfPlus_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_InfPlus_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_InfPlus_General,Boolean)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_InfPlus_Depar_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_InfPlus_Depar_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_InfPlus_Depar_General,Boolean)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Horas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Detalle_Horas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Articulos_Horas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Seguimiento_Articulo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Anulaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Empleados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Resumen_Diario,Boolean)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Total_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Arqueo_Caja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Abonos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Comisiones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Comisiones_Plus,Boolean)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Traspaso_Hotel,Boolean)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Mesas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Facturas_Pendientes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Invitaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Propinas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Invitaciones_Mesas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Menus,Boolean)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_FastFood,Boolean)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Tickedts_Agrupados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Descuentos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Resumen_Iva,Boolean)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_InfPlus_Empleados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Plus_Descuentos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Tickets_Empleados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_InfAbc_Plus,Boolean)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Combinados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Agrupacion_Plus,Boolean)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Packs,Boolean)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_InfDepar_Desglosado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_InfPlus_Desglosados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_Dias_Semana,Boolean)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Anulaciones_Mesas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Caja_Por_Conceptos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Albaranes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Caja_Fra_Detallado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_Tiempo_Apertura_Mesas_Anterior,Date)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Tiempo_Cierre_Mesas,Date)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_Impresora_Informes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_Impresora_Cajon,Decimal)
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_Informes_Codigo_Desc,Decimal)
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_Hora_Informes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_Impresora_CintaControl,Decimal)
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_Usar_ParamGeneral_ParamTerminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_Numero_Cocina,Decimal)
            Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_Digitos_Numero_Cocina,Decimal)
            If (Original_Agrupacion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Agrupacion1")
            Else
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_Agrupacion1,String)
            End If
            If (Original_Agrupacion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Agrupacion2")
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_Agrupacion2,String)
            End If
            If (Original_Agrupacion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Agrupacion3")
            Else
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_Agrupacion3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_Omitir_Unid_Act_Almacen,Boolean)
            Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_Tipo_Control_Stock,Decimal)
            Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_Act_Stock_Recibir_Comunicaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_Activar_Fidelizacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_Facturas_Rectificativas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_Num_Comanda_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_Tipo_Oferta_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_Tipo_Precio_Oferta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_Dto_Oferta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_Aplicar_OfertaSDO_En_Tickets,Boolean)
            Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_Usar_DirecTel_En_Comandas_SDO,Boolean)
            Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_Al_Cerrar_Dia_Con_Turno,Decimal)
            Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_Al_Cerrar_Dia_Sin_Turno,Decimal)
            Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_Precio_Mitades_Fastfood,Decimal)
            If (Original_Inicio_Cta_Clientes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inicio_Cta_Clientes")
            Else
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_Inicio_Cta_Clientes,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_Digitos_Cta_Clientes,Decimal)
            If (Original_Inicio_Cta_Proveedores Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inicio_Cta_Proveedores")
            Else
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_Inicio_Cta_Proveedores,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_Digitos_Cta_Proveedores,Decimal)
            Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_Abonos_Documentos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_Activar_Trazabilidad,Boolean)
            Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_Punto_Verde_En_Compras,Boolean)
            Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_Punto_Verde_En_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_PrecioCosteBeneficio_PorArticulo_PorAlmacen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_PrecioCosteAlbaCompra_PorArticulo_PorAlmacen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_Num_Decimales_Precio_Venta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_Num_Decimales_Unidades_Venta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_Control_Numeracion_Vales,Boolean)
            If (Original_SerieFacturacion_Por_Defecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieFacturacion_Por_Defecto")
            Else
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_SerieFacturacion_Por_Defecto,String)
            End If
            If (Original_SerieCompras_Por_Defecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieCompras_Por_Defecto")
            Else
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_SerieCompras_Por_Defecto,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_Plu_Entregas_Cta_Encargos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_Activar_NumerosDeSerie,Boolean)
            Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_Numero_Consumiciones,Decimal)
            Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_Tipo_Impresion_Informes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_CierreCentralizado_ImpresionDINA4,Boolean)
            Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_CierreCentralizado_ImpresoraInformes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_CierreCentralizado_HoraInformes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_CierreCentralizado_ListarInformesPor,Decimal)
            Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_Entradas_RelacionesPublicas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Original_Consumiciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_Suplementos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Original_Aperturas_Cajon,Boolean)
            Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_Proporciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(125).Value = CType(Original_Margenes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_Doc_Empleado_Resumido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(127).Value = CType(Original_Opc_Consumiciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_Visualizar_Coste_EnVenta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(129).Value = CType(Original_Visualizar_Beneficio_EnVenta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_Visualizar_Unidades_EnComprobacionStock,Boolean)
            Me.Adapter.DeleteCommand.Parameters(131).Value = CType(Original_Avisar_Salida_Handy,Decimal)
            Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Original_Control_Acceso_Clientes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(133).Value = CType(Original_Plus_Productos_Servicios,Boolean)
            Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Original_Exportar_ComprobacionStock,Decimal)
            Me.Adapter.DeleteCommand.Parameters(135).Value = CType(Original_Detalle_PlusTyC,Boolean)
            Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Original_Plus_Por_Salones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(137).Value = CType(Original_Num_Plus_por_Salon,Boolean)
            Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Original_Num_AperturasCajon_Detallado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(139).Value = CType(Original_Num_DiasSemana,Boolean)
            Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Original_TotalVentas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(141).Value = CType(Original_IvaAbonos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Original_Activar_Idioma_Venta_Carta,Boolean)
            If (Original_Descripcion_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma1")
            Else
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(Original_Descripcion_Idioma1,String)
            End If
            If (Original_Descripcion_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma2")
            Else
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Original_Descripcion_Idioma2,String)
            End If
            If (Original_Descripcion_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma3")
            Else
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(Original_Descripcion_Idioma3,String)
            End If
            If (Original_Descripcion_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma4")
            Else
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Original_Descripcion_Idioma4,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(147).Value = CType(Original_Idioma1_Activo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(148).Value = CType(Original_Idioma2_Activo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(149).Value = CType(Original_Idioma3_Activo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(150).Value = CType(Original_Idioma4_Activo,Boolean)
            If (Original_Ruta_Bandera_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Bandera_Idioma1")
            Else
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(Original_Ruta_Bandera_Idioma1,String)
            End If
            If (Original_Ruta_Bandera_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Bandera_Idioma2")
            Else
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(Original_Ruta_Bandera_Idioma2,String)
            End If
            If (Original_Ruta_Bandera_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Bandera_Idioma3")
            Else
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(Original_Ruta_Bandera_Idioma3,String)
            End If
            If (Original_Ruta_Bandera_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Bandera_Idioma4")
            Else
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(Original_Ruta_Bandera_Idioma4,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(155).Value = CType(Original_CajaTerminales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(156).Value = CType(Original_InvitacionesMotivos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(157).Value = CType(Original_Activar_Idiomas_EnDocumentos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(158).Value = CType(Original_AvisarEnTpv_StockNegativo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(159).Value = CType(Original_InvitacionesMotivosAgrupado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(160).Value = CType(Original_Productos_Servicios_Empleados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(161).Value = CType(Original_NoSumarImporteEnCaja_ValesRecibidos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(162).Value = CType(Original_Departamentos_Empleados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(163).Value = CType(Original_InfDepartamentos_Empleados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(164).Value = CType(Original_DiferenciaPrecios,Boolean)
            Me.Adapter.DeleteCommand.Parameters(165).Value = CType(Original_Opcion_Buscador,Decimal)
            Me.Adapter.DeleteCommand.Parameters(166).Value = CType(Original_Comisiones_Repartidores,Boolean)
            Me.Adapter.DeleteCommand.Parameters(167).Value = CType(Original_Comisiones_Plus_Repartidores,Boolean)
            Me.Adapter.DeleteCommand.Parameters(168).Value = CType(Original_Activar_Demo_Vending,Boolean)
            Me.Adapter.DeleteCommand.Parameters(169).Value = CType(Original_MultiCajon,Decimal)
            Me.Adapter.DeleteCommand.Parameters(170).Value = CType(Original_NoVerderBonos_SinClienteAsignado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(171).Value = CType(Original_EntradaCiegaAlbaC,Boolean)
            Me.Adapter.DeleteCommand.Parameters(172).Value = CType(Original_PedirFechaEncargosPan,Boolean)
            Me.Adapter.DeleteCommand.Parameters(173).Value = CType(Original_UnificarClientesSDO,Boolean)
            Me.Adapter.DeleteCommand.Parameters(174).Value = CType(Original_Activar_Demo_Jalsavelnda,Boolean)
            If (Original_Diseno_Reservas_Hosteleria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Reservas_Hosteleria")
            Else
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(Original_Diseno_Reservas_Hosteleria,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(176).Value = CType(Original_EnPlus_HeredarColorDepar,Boolean)
            Me.Adapter.DeleteCommand.Parameters(177).Value = CType(Original_Traspasos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(178).Value = CType(Original_Traspasos_Mesas,Boolean)
            If (Original_Descripcion_ACuenta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_ACuenta")
            Else
                Me.Adapter.DeleteCommand.Parameters(179).Value = CType(Original_Descripcion_ACuenta,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(180).Value = CType(Original_LineasDetalle_CajonAutom,Boolean)
            Me.Adapter.DeleteCommand.Parameters(181).Value = CType(Original_Color_Tecla_Base,Integer)
            Me.Adapter.DeleteCommand.Parameters(182).Value = CType(Original_Color_Tecla_Texto,Integer)
            Me.Adapter.DeleteCommand.Parameters(183).Value = CType(Original_NoAbrirCaja_SiFechaSiatemaDiferente,Boolean)
            Me.Adapter.DeleteCommand.Parameters(184).Value = CType(Original_EmpleadosCierres,Boolean)
            Me.Adapter.DeleteCommand.Parameters(185).Value = CType(Original_PreguntarEnviarEmail_AlCrearCliente_Pel,Boolean)
            Me.Adapter.DeleteCommand.Parameters(186).Value = CType(Original_DocumentosConComprobante,Boolean)
            Me.Adapter.DeleteCommand.Parameters(187).Value = CType(Original_EnSeparacionDeMesas_Tpv,Decimal)
            Me.Adapter.DeleteCommand.Parameters(188).Value = CType(Original_EnDivisionDeMesas_Tpv,Decimal)
            Me.Adapter.DeleteCommand.Parameters(189).Value = CType(Original_ActivarReservas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(190).Value = CType(Original_Opciones_NumeracionInformes,Integer)
            Me.Adapter.DeleteCommand.Parameters(191).Value = CType(Original_NumeroReferenciaAnulaciones,Decimal)
            If (Original_Sincronizacion_NombreMaquinaAgente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Sincronizacion_NombreMaquinaAgente")
            Else
                Me.Adapter.DeleteCommand.Parameters(192).Value = CType(Original_Sincronizacion_NombreMaquinaAgente,String)
            End If
            If (Original_Sincronizacion_IPAgenteRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Sincronizacion_IPAgenteRemoto")
            Else
                Me.Adapter.DeleteCommand.Parameters(193).Value = CType(Original_Sincronizacion_IPAgenteRemoto,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(194).Value = CType(Original_Sincronizacion_PuertoAgenteRemoto,Decimal)
            If (Original_Sincronizacion_IDBaseDatos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Sincronizacion_IDBaseDatos")
            Else
                Me.Adapter.DeleteCommand.Parameters(195).Value = CType(Original_Sincronizacion_IDBaseDatos,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(196).Value = CType(Original_Sincronizacion_Activar,Boolean)
            If (Original_Sincronizacion_TokenAcceso Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Sincronizacion_TokenAcceso")
            Else
                Me.Adapter.DeleteCommand.Parameters(197).Value = CType(Original_Sincronizacion_TokenAcceso,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(198).Value = CType(Original_Sincronizacion_IntervaloEnvio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(199).Value = CType(Original_Sincronizacion_IntervaloRecepcion,Decimal)
            If (Original_Sincronizacion_DescripcionBD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Sincronizacion_DescripcionBD")
            Else
                Me.Adapter.DeleteCommand.Parameters(200).Value = CType(Original_Sincronizacion_DescripcionBD,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(201).Value = CType(Original_NumComandaWeblink,Integer)
            Me.Adapter.DeleteCommand.Parameters(202).Value = CType(Original_ControlFiscalActivo,Boolean)
            If (Original_NuevaNumeracionInformes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NuevaNumeracionInformes")
            Else
                Me.Adapter.DeleteCommand.Parameters(203).Value = CType(Original_NuevaNumeracionInformes,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(204).Value = CType(Original_ABC_PlusDepartamentos,Boolean)
            If (Original_NuevaConfigInformes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NuevaConfigInformes")
            Else
                Me.Adapter.DeleteCommand.Parameters(205).Value = CType(Original_NuevaConfigInformes,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(206).Value = CType(Original_ImporteMaximoFacturarComanda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(207).Value = CType(Original_NoHacerFacturasGestion_SiFechaSistemaDiferente,Boolean)
            Me.Adapter.DeleteCommand.Parameters(208).Value = CType(Original_TipoActualizacionAutomaticaDatosRed,Integer)
            Me.Adapter.DeleteCommand.Parameters(209).Value = CType(Original_TipoActualizacionDocumentosComu,Integer)
            Me.Adapter.DeleteCommand.Parameters(210).Value = CType(Original_ControlFiscalTipo,Integer)
            If (Original_NIF_EmisorPorDefecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NIF_EmisorPorDefecto")
            Else
                Me.Adapter.DeleteCommand.Parameters(211).Value = CType(Original_NIF_EmisorPorDefecto,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
