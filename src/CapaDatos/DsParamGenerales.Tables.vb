Option Strict Off
Option Explicit On

' Typed DataSet DsParamGenerales: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsParamGenerales

    Public Delegate Sub ParamGeneralesRowChangeEventHandler(ByVal sender As Object, ByVal e As ParamGeneralesRowChangeEvent)

    Partial Public Class ParamGeneralesDataTable

        Public ReadOnly Property Plus_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus_Venta
            End Get
        End Property

        Public ReadOnly Property Plus_PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus_Personal
            End Get
        End Property

        Public ReadOnly Property Plus_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus_General
            End Get
        End Property

        Public ReadOnly Property Plus_Depar_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus_Depar_Venta
            End Get
        End Property

        Public ReadOnly Property Plus_Depar_PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus_Depar_Personal
            End Get
        End Property

        Public ReadOnly Property Plus_Depar_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus_Depar_General
            End Get
        End Property

        Public ReadOnly Property Plus_DesglosadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus_Desglosado
            End Get
        End Property

        Public ReadOnly Property Nombre_Impuesto_LargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Impuesto_Largo
            End Get
        End Property

        Public ReadOnly Property Nombre_Impuesto_CortoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Impuesto_Corto
            End Get
        End Property

        Public ReadOnly Property Apuntes_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApuntes_Caja
            End Get
        End Property

        Public ReadOnly Property Tickets_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTickets_Barra
            End Get
        End Property

        Public ReadOnly Property Tickets_MesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTickets_Mesas
            End Get
        End Property

        Public ReadOnly Property Facturas_AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturas_Albaranes
            End Get
        End Property

        Public ReadOnly Property Resumen_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResumen_Total
            End Get
        End Property

        Public ReadOnly Property InfDepar_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfDepar_Ventas
            End Get
        End Property

        Public ReadOnly Property InfDepar_PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfDepar_Personal
            End Get
        End Property

        Public ReadOnly Property InfDepar_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfDepar_General
            End Get
        End Property

        Public ReadOnly Property InfPlus_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfPlus_Venta
            End Get
        End Property

        Public ReadOnly Property InfPlus_PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfPlus_Personal
            End Get
        End Property

        Public ReadOnly Property InfPlus_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfPlus_General
            End Get
        End Property

        Public ReadOnly Property InfPlus_Depar_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfPlus_Depar_Ventas
            End Get
        End Property

        Public ReadOnly Property InfPlus_Depar_PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfPlus_Depar_Personal
            End Get
        End Property

        Public ReadOnly Property InfPlus_Depar_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfPlus_Depar_General
            End Get
        End Property

        Public ReadOnly Property HorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoras
            End Get
        End Property

        Public ReadOnly Property Detalle_HorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetalle_Horas
            End Get
        End Property

        Public ReadOnly Property Articulos_HorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulos_Horas
            End Get
        End Property

        Public ReadOnly Property Seguimiento_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeguimiento_Articulo
            End Get
        End Property

        Public ReadOnly Property AnulacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulaciones
            End Get
        End Property

        Public ReadOnly Property EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleados
            End Get
        End Property

        Public ReadOnly Property Resumen_DiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResumen_Diario
            End Get
        End Property

        Public ReadOnly Property Total_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ventas
            End Get
        End Property

        Public ReadOnly Property Arqueo_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArqueo_Caja
            End Get
        End Property

        Public ReadOnly Property AbonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbonos
            End Get
        End Property

        Public ReadOnly Property ComisionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComisiones
            End Get
        End Property

        Public ReadOnly Property Comisiones_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComisiones_Plus
            End Get
        End Property

        Public ReadOnly Property Traspaso_HotelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraspaso_Hotel
            End Get
        End Property

        Public ReadOnly Property MesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesas
            End Get
        End Property

        Public ReadOnly Property Facturas_PendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturas_Pendientes
            End Get
        End Property

        Public ReadOnly Property InvitacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitaciones
            End Get
        End Property

        Public ReadOnly Property PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal
            End Get
        End Property

        Public ReadOnly Property PropinasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropinas
            End Get
        End Property

        Public ReadOnly Property Invitaciones_MesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitaciones_Mesas
            End Get
        End Property

        Public ReadOnly Property MenusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenus
            End Get
        End Property

        Public ReadOnly Property FastFoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastFood
            End Get
        End Property

        Public ReadOnly Property Tickedts_AgrupadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTickedts_Agrupados
            End Get
        End Property

        Public ReadOnly Property DescuentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuentos
            End Get
        End Property

        Public ReadOnly Property Resumen_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResumen_Iva
            End Get
        End Property

        Public ReadOnly Property InfPlus_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfPlus_Empleados
            End Get
        End Property

        Public ReadOnly Property Plus_DescuentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus_Descuentos
            End Get
        End Property

        Public ReadOnly Property Tickets_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTickets_Empleados
            End Get
        End Property

        Public ReadOnly Property InfAbc_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfAbc_Plus
            End Get
        End Property

        Public ReadOnly Property CombinadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCombinados
            End Get
        End Property

        Public ReadOnly Property Agrupacion_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgrupacion_Plus
            End Get
        End Property

        Public ReadOnly Property PacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPacks
            End Get
        End Property

        Public ReadOnly Property InfDepar_DesglosadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfDepar_Desglosado
            End Get
        End Property

        Public ReadOnly Property InfPlus_DesglosadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfPlus_Desglosados
            End Get
        End Property

        Public ReadOnly Property Dias_SemanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Semana
            End Get
        End Property

        Public ReadOnly Property Anulaciones_MesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulaciones_Mesas
            End Get
        End Property

        Public ReadOnly Property Caja_Por_ConceptosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaja_Por_Conceptos
            End Get
        End Property

        Public ReadOnly Property AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaranes
            End Get
        End Property

        Public ReadOnly Property Caja_Fra_DetalladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaja_Fra_Detallado
            End Get
        End Property

        Public ReadOnly Property Tiempo_Apertura_Mesas_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempo_Apertura_Mesas_Anterior
            End Get
        End Property

        Public ReadOnly Property Tiempo_Cierre_MesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempo_Cierre_Mesas
            End Get
        End Property

        Public ReadOnly Property Impresora_InformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Informes
            End Get
        End Property

        Public ReadOnly Property Impresora_CajonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Cajon
            End Get
        End Property

        Public ReadOnly Property Informes_Codigo_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInformes_Codigo_Desc
            End Get
        End Property

        Public ReadOnly Property Hora_InformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Informes
            End Get
        End Property

        Public ReadOnly Property Impresora_CintaControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_CintaControl
            End Get
        End Property

        Public ReadOnly Property Usar_ParamGeneral_ParamTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsar_ParamGeneral_ParamTerminal
            End Get
        End Property

        Public ReadOnly Property Numero_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Cocina
            End Get
        End Property

        Public ReadOnly Property Digitos_Numero_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigitos_Numero_Cocina
            End Get
        End Property

        Public ReadOnly Property Agrupacion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgrupacion1
            End Get
        End Property

        Public ReadOnly Property Agrupacion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgrupacion2
            End Get
        End Property

        Public ReadOnly Property Agrupacion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgrupacion3
            End Get
        End Property

        Public ReadOnly Property Omitir_Unid_Act_AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOmitir_Unid_Act_Almacen
            End Get
        End Property

        Public ReadOnly Property Tipo_Control_StockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Control_Stock
            End Get
        End Property

        Public ReadOnly Property Act_Stock_Recibir_ComunicacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Stock_Recibir_Comunicaciones
            End Get
        End Property

        Public ReadOnly Property Activar_FidelizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Fidelizacion
            End Get
        End Property

        Public ReadOnly Property Facturas_RectificativasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturas_Rectificativas
            End Get
        End Property

        Public ReadOnly Property Num_Comanda_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Comanda_SDO
            End Get
        End Property

        Public ReadOnly Property Tipo_Oferta_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta_SDO
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Oferta
            End Get
        End Property

        Public ReadOnly Property Dto_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Oferta
            End Get
        End Property

        Public ReadOnly Property Aplicar_OfertaSDO_En_TicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_OfertaSDO_En_Tickets
            End Get
        End Property

        Public ReadOnly Property Usar_DirecTel_En_Comandas_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsar_DirecTel_En_Comandas_SDO
            End Get
        End Property

        Public ReadOnly Property Al_Cerrar_Dia_Con_TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAl_Cerrar_Dia_Con_Turno
            End Get
        End Property

        Public ReadOnly Property Al_Cerrar_Dia_Sin_TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAl_Cerrar_Dia_Sin_Turno
            End Get
        End Property

        Public ReadOnly Property Precio_Mitades_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Mitades_Fastfood
            End Get
        End Property

        Public ReadOnly Property Inicio_Cta_ClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInicio_Cta_Clientes
            End Get
        End Property

        Public ReadOnly Property Digitos_Cta_ClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigitos_Cta_Clientes
            End Get
        End Property

        Public ReadOnly Property Inicio_Cta_ProveedoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInicio_Cta_Proveedores
            End Get
        End Property

        Public ReadOnly Property Digitos_Cta_ProveedoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigitos_Cta_Proveedores
            End Get
        End Property

        Public ReadOnly Property Abonos_DocumentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbonos_Documentos
            End Get
        End Property

        Public ReadOnly Property Activar_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Punto_Verde_En_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunto_Verde_En_Compras
            End Get
        End Property

        Public ReadOnly Property Punto_Verde_En_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunto_Verde_En_Ventas
            End Get
        End Property

        Public ReadOnly Property PrecioCosteBeneficio_PorArticulo_PorAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCosteBeneficio_PorArticulo_PorAlmacen
            End Get
        End Property

        Public ReadOnly Property PrecioCosteAlbaCompra_PorArticulo_PorAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCosteAlbaCompra_PorArticulo_PorAlmacen
            End Get
        End Property

        Public ReadOnly Property Num_Decimales_Precio_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Decimales_Precio_Venta
            End Get
        End Property

        Public ReadOnly Property Num_Decimales_Unidades_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Decimales_Unidades_Venta
            End Get
        End Property

        Public ReadOnly Property Control_Numeracion_ValesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Numeracion_Vales
            End Get
        End Property

        Public ReadOnly Property SerieFacturacion_Por_DefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieFacturacion_Por_Defecto
            End Get
        End Property

        Public ReadOnly Property SerieCompras_Por_DefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieCompras_Por_Defecto
            End Get
        End Property

        Public ReadOnly Property Plu_Entregas_Cta_EncargosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlu_Entregas_Cta_Encargos
            End Get
        End Property

        Public ReadOnly Property Activar_NumerosDeSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_NumerosDeSerie
            End Get
        End Property

        Public ReadOnly Property Numero_ConsumicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Consumiciones
            End Get
        End Property

        Public ReadOnly Property Tipo_Impresion_InformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Impresion_Informes
            End Get
        End Property

        Public ReadOnly Property CierreCentralizado_ImpresionDINA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCierreCentralizado_ImpresionDINA4
            End Get
        End Property

        Public ReadOnly Property CierreCentralizado_ImpresoraInformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCierreCentralizado_ImpresoraInformes
            End Get
        End Property

        Public ReadOnly Property CierreCentralizado_HoraInformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCierreCentralizado_HoraInformes
            End Get
        End Property

        Public ReadOnly Property CierreCentralizado_ListarInformesPorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCierreCentralizado_ListarInformesPor
            End Get
        End Property

        Public ReadOnly Property Entradas_RelacionesPublicasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradas_RelacionesPublicas
            End Get
        End Property

        Public ReadOnly Property ConsumicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumiciones
            End Get
        End Property

        Public ReadOnly Property SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplementos
            End Get
        End Property

        Public ReadOnly Property Aperturas_CajonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAperturas_Cajon
            End Get
        End Property

        Public ReadOnly Property ProporcionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProporciones
            End Get
        End Property

        Public ReadOnly Property MargenesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMargenes
            End Get
        End Property

        Public ReadOnly Property Doc_Empleado_ResumidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoc_Empleado_Resumido
            End Get
        End Property

        Public ReadOnly Property Opc_ConsumicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpc_Consumiciones
            End Get
        End Property

        Public ReadOnly Property Visualizar_Coste_EnVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizar_Coste_EnVenta
            End Get
        End Property

        Public ReadOnly Property Visualizar_Beneficio_EnVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizar_Beneficio_EnVenta
            End Get
        End Property

        Public ReadOnly Property Visualizar_Unidades_EnComprobacionStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizar_Unidades_EnComprobacionStock
            End Get
        End Property

        Public ReadOnly Property Avisar_Salida_HandyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisar_Salida_Handy
            End Get
        End Property

        Public ReadOnly Property Control_Acceso_ClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Acceso_Clientes
            End Get
        End Property

        Public ReadOnly Property Plus_Productos_ServiciosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus_Productos_Servicios
            End Get
        End Property

        Public ReadOnly Property Exportar_ComprobacionStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExportar_ComprobacionStock
            End Get
        End Property

        Public ReadOnly Property Detalle_PlusTyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetalle_PlusTyC
            End Get
        End Property

        Public ReadOnly Property Plus_Por_SalonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus_Por_Salones
            End Get
        End Property

        Public ReadOnly Property Num_Plus_por_SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Plus_por_Salon
            End Get
        End Property

        Public ReadOnly Property Num_AperturasCajon_DetalladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_AperturasCajon_Detallado
            End Get
        End Property

        Public ReadOnly Property Num_DiasSemanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_DiasSemana
            End Get
        End Property

        Public ReadOnly Property TotalVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalVentas
            End Get
        End Property

        Public ReadOnly Property IvaAbonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaAbonos
            End Get
        End Property

        Public ReadOnly Property Activar_Idioma_Venta_CartaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Idioma_Venta_Carta
            End Get
        End Property

        Public ReadOnly Property Idioma1_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdioma1_Activo
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma1
            End Get
        End Property

        Public ReadOnly Property Ruta_Bandera_Idioma1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Bandera_Idioma1
            End Get
        End Property

        Public ReadOnly Property Idioma2_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdioma2_Activo
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma2
            End Get
        End Property

        Public ReadOnly Property Ruta_Bandera_Idioma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Bandera_Idioma2
            End Get
        End Property

        Public ReadOnly Property Idioma3_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdioma3_Activo
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma3
            End Get
        End Property

        Public ReadOnly Property Ruta_Bandera_Idioma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Bandera_Idioma3
            End Get
        End Property

        Public ReadOnly Property Idioma4_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdioma4_Activo
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma4
            End Get
        End Property

        Public ReadOnly Property Ruta_Bandera_Idioma4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Bandera_Idioma4
            End Get
        End Property

        Public ReadOnly Property CajaTerminalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCajaTerminales
            End Get
        End Property

        Public ReadOnly Property InvitacionesMotivosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacionesMotivos
            End Get
        End Property

        Public ReadOnly Property Activar_Idiomas_EnDocumentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Idiomas_EnDocumentos
            End Get
        End Property

        Public ReadOnly Property AvisarEnTpv_StockNegativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisarEnTpv_StockNegativo
            End Get
        End Property

        Public ReadOnly Property InvitacionesMotivosAgrupadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacionesMotivosAgrupado
            End Get
        End Property

        Public ReadOnly Property Productos_Servicios_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductos_Servicios_Empleados
            End Get
        End Property

        Public ReadOnly Property NoSumarImporteEnCaja_ValesRecibidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoSumarImporteEnCaja_ValesRecibidos
            End Get
        End Property

        Public ReadOnly Property Departamentos_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamentos_Empleados
            End Get
        End Property

        Public ReadOnly Property InfDepartamentos_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfDepartamentos_Empleados
            End Get
        End Property

        Public ReadOnly Property DiferenciaPreciosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiferenciaPrecios
            End Get
        End Property

        Public ReadOnly Property Opcion_BuscadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion_Buscador
            End Get
        End Property

        Public ReadOnly Property Comisiones_RepartidoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComisiones_Repartidores
            End Get
        End Property

        Public ReadOnly Property Comisiones_Plus_RepartidoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComisiones_Plus_Repartidores
            End Get
        End Property

        Public ReadOnly Property Activar_Demo_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Demo_Vending
            End Get
        End Property

        Public ReadOnly Property MultiCajonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMultiCajon
            End Get
        End Property

        Public ReadOnly Property NoVerderBonos_SinClienteAsignadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoVerderBonos_SinClienteAsignado
            End Get
        End Property

        Public ReadOnly Property EntradaCiegaAlbaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradaCiegaAlbaC
            End Get
        End Property

        Public ReadOnly Property PedirFechaEncargosPanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedirFechaEncargosPan
            End Get
        End Property

        Public ReadOnly Property UnificarClientesSDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnificarClientesSDO
            End Get
        End Property

        Public ReadOnly Property Activar_Demo_JalsavelndaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Demo_Jalsavelnda
            End Get
        End Property

        Public ReadOnly Property Diseno_Reservas_HosteleriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Reservas_Hosteleria
            End Get
        End Property

        Public ReadOnly Property EnPlus_HeredarColorDeparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnPlus_HeredarColorDepar
            End Get
        End Property

        Public ReadOnly Property TraspasosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraspasos
            End Get
        End Property

        Public ReadOnly Property Traspasos_MesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraspasos_Mesas
            End Get
        End Property

        Public ReadOnly Property Descripcion_ACuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_ACuenta
            End Get
        End Property

        Public ReadOnly Property LineasDetalle_CajonAutomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineasDetalle_CajonAutom
            End Get
        End Property

        Public ReadOnly Property Color_Tecla_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Tecla_Base
            End Get
        End Property

        Public ReadOnly Property Color_Tecla_TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Tecla_Texto
            End Get
        End Property

        Public ReadOnly Property NoAbrirCaja_SiFechaSiatemaDiferenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoAbrirCaja_SiFechaSiatemaDiferente
            End Get
        End Property

        Public ReadOnly Property EmpleadosCierresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadosCierres
            End Get
        End Property

        Public ReadOnly Property PreguntarEnviarEmail_AlCrearCliente_PelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreguntarEnviarEmail_AlCrearCliente_Pel
            End Get
        End Property

        Public ReadOnly Property DocumentosConComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentosConComprobante
            End Get
        End Property

        Public ReadOnly Property EnSeparacionDeMesas_TpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnSeparacionDeMesas_Tpv
            End Get
        End Property

        Public ReadOnly Property EnDivisionDeMesas_TpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnDivisionDeMesas_Tpv
            End Get
        End Property

        Public ReadOnly Property ActivarReservasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivarReservas
            End Get
        End Property

        Public ReadOnly Property Opciones_NumeracionInformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpciones_NumeracionInformes
            End Get
        End Property

        Public ReadOnly Property NumeroReferenciaAnulacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroReferenciaAnulaciones
            End Get
        End Property

        Public ReadOnly Property Sincronizacion_NombreMaquinaAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSincronizacion_NombreMaquinaAgente
            End Get
        End Property

        Public ReadOnly Property Sincronizacion_IPAgenteRemotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSincronizacion_IPAgenteRemoto
            End Get
        End Property

        Public ReadOnly Property Sincronizacion_PuertoAgenteRemotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSincronizacion_PuertoAgenteRemoto
            End Get
        End Property

        Public ReadOnly Property Sincronizacion_IDBaseDatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSincronizacion_IDBaseDatos
            End Get
        End Property

        Public ReadOnly Property Sincronizacion_ActivarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSincronizacion_Activar
            End Get
        End Property

        Public ReadOnly Property Sincronizacion_TokenAccesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSincronizacion_TokenAcceso
            End Get
        End Property

        Public ReadOnly Property Sincronizacion_IntervaloEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSincronizacion_IntervaloEnvio
            End Get
        End Property

        Public ReadOnly Property Sincronizacion_IntervaloRecepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSincronizacion_IntervaloRecepcion
            End Get
        End Property

        Public Function NewParamGeneralesRow() As ParamGeneralesRow
            Return CType(Me.NewRow,ParamGeneralesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParamGeneralesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParamGeneralesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ParamGeneralesRowChanged(Me, New ParamGeneralesRowChangeEvent(CType(e.Row,ParamGeneralesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ParamGeneralesRowChanging(Me, New ParamGeneralesRowChangeEvent(CType(e.Row,ParamGeneralesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ParamGeneralesRowDeleted(Me, New ParamGeneralesRowChangeEvent(CType(e.Row,ParamGeneralesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ParamGeneralesRowDeleting(Me, New ParamGeneralesRowChangeEvent(CType(e.Row,ParamGeneralesRow), e.Action))
        End Sub

        Public Sub RemoveParamGeneralesRow(ByVal row As ParamGeneralesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ParamGeneralesRow
        Inherits Global.System.Data.DataRow

        Private tableParamGenerales As ParamGeneralesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParamGenerales = CType(Me.Table,ParamGeneralesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.CodigoColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_Desglose_Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Tipo_Precio_Desglose_AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Desglose_Almacen' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Tipo_Precio_Desglose_AlmacenColumn) = value
            End Set
        End Property

        Public Property Abc_Plus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Abc_PlusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Abc_Plus' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Abc_PlusColumn) = value
            End Set
        End Property

        Public Property Plus_Dtos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Plus_DtosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus_Dtos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Plus_DtosColumn) = value
            End Set
        End Property

        Public Property Plus_Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Plus_EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus_Empleados' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Plus_EmpleadosColumn) = value
            End Set
        End Property

        Public Property Departamento_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Departamento_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Ventas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Departamento_VentasColumn) = value
            End Set
        End Property

        Public Property Departamentos_Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Departamentos_PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamentos_Personal' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Departamentos_PersonalColumn) = value
            End Set
        End Property

        Public Property Departamentos_General() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Departamentos_GeneralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamentos_General' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Departamentos_GeneralColumn) = value
            End Set
        End Property

        Public Property Departamentos_Desglosado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Departamentos_DesglosadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamentos_Desglosado' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Departamentos_DesglosadoColumn) = value
            End Set
        End Property

        Public Property Plus_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Plus_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus_Venta' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Plus_VentaColumn) = value
            End Set
        End Property

        Public Property Plus_Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Plus_PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus_Personal' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Plus_PersonalColumn) = value
            End Set
        End Property

        Public Property Plus_General() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Plus_GeneralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus_General' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Plus_GeneralColumn) = value
            End Set
        End Property

        Public Property Plus_Depar_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Plus_Depar_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus_Depar_Venta' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Plus_Depar_VentaColumn) = value
            End Set
        End Property

        Public Property Plus_Depar_Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Plus_Depar_PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus_Depar_Personal' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Plus_Depar_PersonalColumn) = value
            End Set
        End Property

        Public Property Plus_Depar_General() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Plus_Depar_GeneralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus_Depar_General' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Plus_Depar_GeneralColumn) = value
            End Set
        End Property

        Public Property Plus_Desglosado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Plus_DesglosadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus_Desglosado' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Plus_DesglosadoColumn) = value
            End Set
        End Property

        Public Property Nombre_Impuesto_Largo() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Nombre_Impuesto_LargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Impuesto_Largo' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Nombre_Impuesto_LargoColumn) = value
            End Set
        End Property

        Public Property Nombre_Impuesto_Corto() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Nombre_Impuesto_CortoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Impuesto_Corto' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Nombre_Impuesto_CortoColumn) = value
            End Set
        End Property

        Public Property Apuntes_Caja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Apuntes_CajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apuntes_Caja' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Apuntes_CajaColumn) = value
            End Set
        End Property

        Public Property Tickets_Barra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Tickets_BarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tickets_Barra' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Tickets_BarraColumn) = value
            End Set
        End Property

        Public Property Tickets_Mesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Tickets_MesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tickets_Mesas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Tickets_MesasColumn) = value
            End Set
        End Property

        Public Property Facturas_Albaranes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Facturas_AlbaranesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Facturas_Albaranes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Facturas_AlbaranesColumn) = value
            End Set
        End Property

        Public Property Resumen_Total() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Resumen_TotalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resumen_Total' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Resumen_TotalColumn) = value
            End Set
        End Property

        Public Property InfDepar_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfDepar_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfDepar_Ventas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfDepar_VentasColumn) = value
            End Set
        End Property

        Public Property InfDepar_Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfDepar_PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfDepar_Personal' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfDepar_PersonalColumn) = value
            End Set
        End Property

        Public Property InfDepar_General() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfDepar_GeneralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfDepar_General' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfDepar_GeneralColumn) = value
            End Set
        End Property

        Public Property InfPlus_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfPlus_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfPlus_Venta' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfPlus_VentaColumn) = value
            End Set
        End Property

        Public Property InfPlus_Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfPlus_PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfPlus_Personal' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfPlus_PersonalColumn) = value
            End Set
        End Property

        Public Property InfPlus_General() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfPlus_GeneralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfPlus_General' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfPlus_GeneralColumn) = value
            End Set
        End Property

        Public Property InfPlus_Depar_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfPlus_Depar_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfPlus_Depar_Ventas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfPlus_Depar_VentasColumn) = value
            End Set
        End Property

        Public Property InfPlus_Depar_Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfPlus_Depar_PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfPlus_Depar_Personal' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfPlus_Depar_PersonalColumn) = value
            End Set
        End Property

        Public Property InfPlus_Depar_General() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfPlus_Depar_GeneralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfPlus_Depar_General' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfPlus_Depar_GeneralColumn) = value
            End Set
        End Property

        Public Property Horas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.HorasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Horas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.HorasColumn) = value
            End Set
        End Property

        Public Property Detalle_Horas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Detalle_HorasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Detalle_Horas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Detalle_HorasColumn) = value
            End Set
        End Property

        Public Property Articulos_Horas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Articulos_HorasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulos_Horas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Articulos_HorasColumn) = value
            End Set
        End Property

        Public Property Seguimiento_Articulo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Seguimiento_ArticuloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seguimiento_Articulo' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Seguimiento_ArticuloColumn) = value
            End Set
        End Property

        Public Property Anulaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.AnulacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anulaciones' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.AnulacionesColumn) = value
            End Set
        End Property

        Public Property Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleados' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.EmpleadosColumn) = value
            End Set
        End Property

        Public Property Resumen_Diario() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Resumen_DiarioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resumen_Diario' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Resumen_DiarioColumn) = value
            End Set
        End Property

        Public Property Total_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Total_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ventas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Total_VentasColumn) = value
            End Set
        End Property

        Public Property Arqueo_Caja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Arqueo_CajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Arqueo_Caja' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Arqueo_CajaColumn) = value
            End Set
        End Property

        Public Property Abonos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.AbonosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Abonos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.AbonosColumn) = value
            End Set
        End Property

        Public Property Comisiones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.ComisionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comisiones' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.ComisionesColumn) = value
            End Set
        End Property

        Public Property Comisiones_Plus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Comisiones_PlusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comisiones_Plus' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Comisiones_PlusColumn) = value
            End Set
        End Property

        Public Property Traspaso_Hotel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Traspaso_HotelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Traspaso_Hotel' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Traspaso_HotelColumn) = value
            End Set
        End Property

        Public Property Mesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.MesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.MesasColumn) = value
            End Set
        End Property

        Public Property Facturas_Pendientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Facturas_PendientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Facturas_Pendientes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Facturas_PendientesColumn) = value
            End Set
        End Property

        Public Property Invitaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InvitacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invitaciones' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InvitacionesColumn) = value
            End Set
        End Property

        Public Property Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personal' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.PersonalColumn) = value
            End Set
        End Property

        Public Property Propinas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.PropinasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Propinas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.PropinasColumn) = value
            End Set
        End Property

        Public Property Invitaciones_Mesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Invitaciones_MesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invitaciones_Mesas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Invitaciones_MesasColumn) = value
            End Set
        End Property

        Public Property Menus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.MenusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Menus' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.MenusColumn) = value
            End Set
        End Property

        Public Property FastFood() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.FastFoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastFood' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.FastFoodColumn) = value
            End Set
        End Property

        Public Property Tickedts_Agrupados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Tickedts_AgrupadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tickedts_Agrupados' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Tickedts_AgrupadosColumn) = value
            End Set
        End Property

        Public Property Descuentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.DescuentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descuentos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.DescuentosColumn) = value
            End Set
        End Property

        Public Property Resumen_Iva() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Resumen_IvaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resumen_Iva' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Resumen_IvaColumn) = value
            End Set
        End Property

        Public Property InfPlus_Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfPlus_EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfPlus_Empleados' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfPlus_EmpleadosColumn) = value
            End Set
        End Property

        Public Property Plus_Descuentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Plus_DescuentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus_Descuentos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Plus_DescuentosColumn) = value
            End Set
        End Property

        Public Property Tickets_Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Tickets_EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tickets_Empleados' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Tickets_EmpleadosColumn) = value
            End Set
        End Property

        Public Property InfAbc_Plus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfAbc_PlusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfAbc_Plus' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfAbc_PlusColumn) = value
            End Set
        End Property

        Public Property Combinados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.CombinadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combinados' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.CombinadosColumn) = value
            End Set
        End Property

        Public Property Agrupacion_Plus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Agrupacion_PlusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agrupacion_Plus' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Agrupacion_PlusColumn) = value
            End Set
        End Property

        Public Property Packs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.PacksColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Packs' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.PacksColumn) = value
            End Set
        End Property

        Public Property InfDepar_Desglosado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfDepar_DesglosadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfDepar_Desglosado' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfDepar_DesglosadoColumn) = value
            End Set
        End Property

        Public Property InfPlus_Desglosados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfPlus_DesglosadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfPlus_Desglosados' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfPlus_DesglosadosColumn) = value
            End Set
        End Property

        Public Property Dias_Semana() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Dias_SemanaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias_Semana' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Dias_SemanaColumn) = value
            End Set
        End Property

        Public Property Anulaciones_Mesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Anulaciones_MesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anulaciones_Mesas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Anulaciones_MesasColumn) = value
            End Set
        End Property

        Public Property Caja_Por_Conceptos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Caja_Por_ConceptosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caja_Por_Conceptos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Caja_Por_ConceptosColumn) = value
            End Set
        End Property

        Public Property Albaranes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.AlbaranesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Albaranes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.AlbaranesColumn) = value
            End Set
        End Property

        Public Property Caja_Fra_Detallado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Caja_Fra_DetalladoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caja_Fra_Detallado' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Caja_Fra_DetalladoColumn) = value
            End Set
        End Property

        Public Property Tiempo_Apertura_Mesas_Anterior() As Date
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Tiempo_Apertura_Mesas_AnteriorColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tiempo_Apertura_Mesas_Anterior' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Tiempo_Apertura_Mesas_AnteriorColumn) = value
            End Set
        End Property

        Public Property Tiempo_Cierre_Mesas() As Date
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Tiempo_Cierre_MesasColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tiempo_Cierre_Mesas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Tiempo_Cierre_MesasColumn) = value
            End Set
        End Property

        Public Property Impresora_Informes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Impresora_InformesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Informes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Impresora_InformesColumn) = value
            End Set
        End Property

        Public Property Impresora_Cajon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Impresora_CajonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Cajon' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Impresora_CajonColumn) = value
            End Set
        End Property

        Public Property Informes_Codigo_Desc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Informes_Codigo_DescColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Informes_Codigo_Desc' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Informes_Codigo_DescColumn) = value
            End Set
        End Property

        Public Property Hora_Informes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Hora_InformesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Informes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Hora_InformesColumn) = value
            End Set
        End Property

        Public Property Impresora_CintaControl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Impresora_CintaControlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_CintaControl' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Impresora_CintaControlColumn) = value
            End Set
        End Property

        Public Property Usar_ParamGeneral_ParamTerminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Usar_ParamGeneral_ParamTerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usar_ParamGeneral_ParamTerminal' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Usar_ParamGeneral_ParamTerminalColumn) = value
            End Set
        End Property

        Public Property Numero_Cocina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Numero_CocinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Cocina' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Numero_CocinaColumn) = value
            End Set
        End Property

        Public Property Digitos_Numero_Cocina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Digitos_Numero_CocinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digitos_Numero_Cocina' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Digitos_Numero_CocinaColumn) = value
            End Set
        End Property

        Public Property Agrupacion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Agrupacion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agrupacion1' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Agrupacion1Column) = value
            End Set
        End Property

        Public Property Agrupacion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Agrupacion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agrupacion2' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Agrupacion2Column) = value
            End Set
        End Property

        Public Property Agrupacion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Agrupacion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agrupacion3' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Agrupacion3Column) = value
            End Set
        End Property

        Public Property Omitir_Unid_Act_Almacen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Omitir_Unid_Act_AlmacenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Omitir_Unid_Act_Almacen' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Omitir_Unid_Act_AlmacenColumn) = value
            End Set
        End Property

        Public Property Tipo_Control_Stock() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Tipo_Control_StockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Control_Stock' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Tipo_Control_StockColumn) = value
            End Set
        End Property

        Public Property Act_Stock_Recibir_Comunicaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Act_Stock_Recibir_ComunicacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Act_Stock_Recibir_Comunicaciones' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Act_Stock_Recibir_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Activar_Fidelizacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Activar_FidelizacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Fidelizacion' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Activar_FidelizacionColumn) = value
            End Set
        End Property

        Public Property Facturas_Rectificativas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Facturas_RectificativasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Facturas_Rectificativas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Facturas_RectificativasColumn) = value
            End Set
        End Property

        Public Property Num_Comanda_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Num_Comanda_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Comanda_SDO' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Num_Comanda_SDOColumn) = value
            End Set
        End Property

        Public Property Tipo_Oferta_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Tipo_Oferta_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Oferta_SDO' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Tipo_Oferta_SDOColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_Oferta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Tipo_Precio_OfertaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Oferta' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Tipo_Precio_OfertaColumn) = value
            End Set
        End Property

        Public Property Dto_Oferta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Dto_OfertaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Oferta' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Dto_OfertaColumn) = value
            End Set
        End Property

        Public Property Aplicar_OfertaSDO_En_Tickets() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Aplicar_OfertaSDO_En_TicketsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_OfertaSDO_En_Tickets' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Aplicar_OfertaSDO_En_TicketsColumn) = value
            End Set
        End Property

        Public Property Usar_DirecTel_En_Comandas_SDO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Usar_DirecTel_En_Comandas_SDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usar_DirecTel_En_Comandas_SDO' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Usar_DirecTel_En_Comandas_SDOColumn) = value
            End Set
        End Property

        Public Property Al_Cerrar_Dia_Con_Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Al_Cerrar_Dia_Con_TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Al_Cerrar_Dia_Con_Turno' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Al_Cerrar_Dia_Con_TurnoColumn) = value
            End Set
        End Property

        Public Property Al_Cerrar_Dia_Sin_Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Al_Cerrar_Dia_Sin_TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Al_Cerrar_Dia_Sin_Turno' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Al_Cerrar_Dia_Sin_TurnoColumn) = value
            End Set
        End Property

        Public Property Precio_Mitades_Fastfood() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Precio_Mitades_FastfoodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Mitades_Fastfood' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Precio_Mitades_FastfoodColumn) = value
            End Set
        End Property

        Public Property Inicio_Cta_Clientes() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Inicio_Cta_ClientesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inicio_Cta_Clientes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Inicio_Cta_ClientesColumn) = value
            End Set
        End Property

        Public Property Digitos_Cta_Clientes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Digitos_Cta_ClientesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digitos_Cta_Clientes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Digitos_Cta_ClientesColumn) = value
            End Set
        End Property

        Public Property Inicio_Cta_Proveedores() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Inicio_Cta_ProveedoresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inicio_Cta_Proveedores' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Inicio_Cta_ProveedoresColumn) = value
            End Set
        End Property

        Public Property Digitos_Cta_Proveedores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Digitos_Cta_ProveedoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digitos_Cta_Proveedores' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Digitos_Cta_ProveedoresColumn) = value
            End Set
        End Property

        Public Property Abonos_Documentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Abonos_DocumentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Abonos_Documentos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Abonos_DocumentosColumn) = value
            End Set
        End Property

        Public Property Activar_Trazabilidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Activar_TrazabilidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Trazabilidad' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Activar_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Punto_Verde_En_Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Punto_Verde_En_ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Punto_Verde_En_Compras' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Punto_Verde_En_ComprasColumn) = value
            End Set
        End Property

        Public Property Punto_Verde_En_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Punto_Verde_En_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Punto_Verde_En_Ventas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Punto_Verde_En_VentasColumn) = value
            End Set
        End Property

        Public Property PrecioCosteBeneficio_PorArticulo_PorAlmacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.PrecioCosteBeneficio_PorArticulo_PorAlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioCosteBeneficio_PorArticulo_PorAlmacen' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.PrecioCosteBeneficio_PorArticulo_PorAlmacenColumn) = value
            End Set
        End Property

        Public Property PrecioCosteAlbaCompra_PorArticulo_PorAlmacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.PrecioCosteAlbaCompra_PorArticulo_PorAlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioCosteAlbaCompra_PorArticulo_PorAlmacen' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.PrecioCosteAlbaCompra_PorArticulo_PorAlmacenColumn) = value
            End Set
        End Property

        Public Property Num_Decimales_Precio_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Num_Decimales_Precio_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Decimales_Precio_Venta' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Num_Decimales_Precio_VentaColumn) = value
            End Set
        End Property

        Public Property Num_Decimales_Unidades_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Num_Decimales_Unidades_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Decimales_Unidades_Venta' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Num_Decimales_Unidades_VentaColumn) = value
            End Set
        End Property

        Public Property Control_Numeracion_Vales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Control_Numeracion_ValesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Numeracion_Vales' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Control_Numeracion_ValesColumn) = value
            End Set
        End Property

        Public Property SerieFacturacion_Por_Defecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.SerieFacturacion_Por_DefectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerieFacturacion_Por_Defecto' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.SerieFacturacion_Por_DefectoColumn) = value
            End Set
        End Property

        Public Property SerieCompras_Por_Defecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.SerieCompras_Por_DefectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerieCompras_Por_Defecto' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.SerieCompras_Por_DefectoColumn) = value
            End Set
        End Property

        Public Property Plu_Entregas_Cta_Encargos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Plu_Entregas_Cta_EncargosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plu_Entregas_Cta_Encargos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Plu_Entregas_Cta_EncargosColumn) = value
            End Set
        End Property

        Public Property Activar_NumerosDeSerie() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Activar_NumerosDeSerieColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_NumerosDeSerie' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Activar_NumerosDeSerieColumn) = value
            End Set
        End Property

        Public Property Numero_Consumiciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Numero_ConsumicionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Consumiciones' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Numero_ConsumicionesColumn) = value
            End Set
        End Property

        Public Property Tipo_Impresion_Informes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Tipo_Impresion_InformesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Impresion_Informes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Tipo_Impresion_InformesColumn) = value
            End Set
        End Property

        Public Property CierreCentralizado_ImpresionDINA4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.CierreCentralizado_ImpresionDINA4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CierreCentralizado_ImpresionDINA4' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.CierreCentralizado_ImpresionDINA4Column) = value
            End Set
        End Property

        Public Property CierreCentralizado_ImpresoraInformes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.CierreCentralizado_ImpresoraInformesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CierreCentralizado_ImpresoraInformes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.CierreCentralizado_ImpresoraInformesColumn) = value
            End Set
        End Property

        Public Property CierreCentralizado_HoraInformes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.CierreCentralizado_HoraInformesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CierreCentralizado_HoraInformes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.CierreCentralizado_HoraInformesColumn) = value
            End Set
        End Property

        Public Property CierreCentralizado_ListarInformesPor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.CierreCentralizado_ListarInformesPorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CierreCentralizado_ListarInformesPor' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.CierreCentralizado_ListarInformesPorColumn) = value
            End Set
        End Property

        Public Property Entradas_RelacionesPublicas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Entradas_RelacionesPublicasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entradas_RelacionesPublicas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Entradas_RelacionesPublicasColumn) = value
            End Set
        End Property

        Public Property Consumiciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.ConsumicionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Consumiciones' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.ConsumicionesColumn) = value
            End Set
        End Property

        Public Property Suplementos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.SuplementosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplementos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.SuplementosColumn) = value
            End Set
        End Property

        Public Property Aperturas_Cajon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Aperturas_CajonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aperturas_Cajon' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Aperturas_CajonColumn) = value
            End Set
        End Property

        Public Property Proporciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.ProporcionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proporciones' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.ProporcionesColumn) = value
            End Set
        End Property

        Public Property Margenes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.MargenesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Margenes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.MargenesColumn) = value
            End Set
        End Property

        Public Property Doc_Empleado_Resumido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Doc_Empleado_ResumidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Doc_Empleado_Resumido' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Doc_Empleado_ResumidoColumn) = value
            End Set
        End Property

        Public Property Opc_Consumiciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Opc_ConsumicionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opc_Consumiciones' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Opc_ConsumicionesColumn) = value
            End Set
        End Property

        Public Property Visualizar_Coste_EnVenta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Visualizar_Coste_EnVentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visualizar_Coste_EnVenta' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Visualizar_Coste_EnVentaColumn) = value
            End Set
        End Property

        Public Property Visualizar_Beneficio_EnVenta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Visualizar_Beneficio_EnVentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visualizar_Beneficio_EnVenta' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Visualizar_Beneficio_EnVentaColumn) = value
            End Set
        End Property

        Public Property Visualizar_Unidades_EnComprobacionStock() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Visualizar_Unidades_EnComprobacionStockColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visualizar_Unidades_EnComprobacionStock' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Visualizar_Unidades_EnComprobacionStockColumn) = value
            End Set
        End Property

        Public Property Avisar_Salida_Handy() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Avisar_Salida_HandyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Avisar_Salida_Handy' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Avisar_Salida_HandyColumn) = value
            End Set
        End Property

        Public Property Control_Acceso_Clientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Control_Acceso_ClientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Acceso_Clientes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Control_Acceso_ClientesColumn) = value
            End Set
        End Property

        Public Property Plus_Productos_Servicios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Plus_Productos_ServiciosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus_Productos_Servicios' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Plus_Productos_ServiciosColumn) = value
            End Set
        End Property

        Public Property Exportar_ComprobacionStock() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Exportar_ComprobacionStockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Exportar_ComprobacionStock' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Exportar_ComprobacionStockColumn) = value
            End Set
        End Property

        Public Property Detalle_PlusTyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Detalle_PlusTyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Detalle_PlusTyC' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Detalle_PlusTyCColumn) = value
            End Set
        End Property

        Public Property Plus_Por_Salones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Plus_Por_SalonesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus_Por_Salones' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Plus_Por_SalonesColumn) = value
            End Set
        End Property

        Public Property Num_Plus_por_Salon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Num_Plus_por_SalonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Plus_por_Salon' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Num_Plus_por_SalonColumn) = value
            End Set
        End Property

        Public Property Num_AperturasCajon_Detallado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Num_AperturasCajon_DetalladoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_AperturasCajon_Detallado' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Num_AperturasCajon_DetalladoColumn) = value
            End Set
        End Property

        Public Property Num_DiasSemana() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Num_DiasSemanaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_DiasSemana' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Num_DiasSemanaColumn) = value
            End Set
        End Property

        Public Property TotalVentas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.TotalVentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalVentas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.TotalVentasColumn) = value
            End Set
        End Property

        Public Property IvaAbonos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.IvaAbonosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaAbonos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.IvaAbonosColumn) = value
            End Set
        End Property

        Public Property Activar_Idioma_Venta_Carta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Activar_Idioma_Venta_CartaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Idioma_Venta_Carta' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Activar_Idioma_Venta_CartaColumn) = value
            End Set
        End Property

        Public Property Idioma1_Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Idioma1_ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idioma1_Activo' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Idioma1_ActivoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Idioma1() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Descripcion_Idioma1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma1' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Descripcion_Idioma1Column) = value
            End Set
        End Property

        Public Property Ruta_Bandera_Idioma1() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Ruta_Bandera_Idioma1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Bandera_Idioma1' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Ruta_Bandera_Idioma1Column) = value
            End Set
        End Property

        Public Property Idioma2_Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Idioma2_ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idioma2_Activo' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Idioma2_ActivoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Idioma2() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Descripcion_Idioma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma2' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Descripcion_Idioma2Column) = value
            End Set
        End Property

        Public Property Ruta_Bandera_Idioma2() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Ruta_Bandera_Idioma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Bandera_Idioma2' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Ruta_Bandera_Idioma2Column) = value
            End Set
        End Property

        Public Property Idioma3_Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Idioma3_ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idioma3_Activo' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Idioma3_ActivoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Idioma3() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Descripcion_Idioma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma3' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Descripcion_Idioma3Column) = value
            End Set
        End Property

        Public Property Ruta_Bandera_Idioma3() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Ruta_Bandera_Idioma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Bandera_Idioma3' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Ruta_Bandera_Idioma3Column) = value
            End Set
        End Property

        Public Property Idioma4_Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Idioma4_ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idioma4_Activo' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Idioma4_ActivoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Idioma4() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Descripcion_Idioma4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma4' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Descripcion_Idioma4Column) = value
            End Set
        End Property

        Public Property Ruta_Bandera_Idioma4() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Ruta_Bandera_Idioma4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Bandera_Idioma4' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Ruta_Bandera_Idioma4Column) = value
            End Set
        End Property

        Public Property CajaTerminales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.CajaTerminalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CajaTerminales' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.CajaTerminalesColumn) = value
            End Set
        End Property

        Public Property InvitacionesMotivos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InvitacionesMotivosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvitacionesMotivos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InvitacionesMotivosColumn) = value
            End Set
        End Property

        Public Property Activar_Idiomas_EnDocumentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Activar_Idiomas_EnDocumentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Idiomas_EnDocumentos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Activar_Idiomas_EnDocumentosColumn) = value
            End Set
        End Property

        Public Property AvisarEnTpv_StockNegativo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.AvisarEnTpv_StockNegativoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisarEnTpv_StockNegativo' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.AvisarEnTpv_StockNegativoColumn) = value
            End Set
        End Property

        Public Property InvitacionesMotivosAgrupado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InvitacionesMotivosAgrupadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvitacionesMotivosAgrupado' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InvitacionesMotivosAgrupadoColumn) = value
            End Set
        End Property

        Public Property Productos_Servicios_Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Productos_Servicios_EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Productos_Servicios_Empleados' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Productos_Servicios_EmpleadosColumn) = value
            End Set
        End Property

        Public Property NoSumarImporteEnCaja_ValesRecibidos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.NoSumarImporteEnCaja_ValesRecibidosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoSumarImporteEnCaja_ValesRecibidos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.NoSumarImporteEnCaja_ValesRecibidosColumn) = value
            End Set
        End Property

        Public Property Departamentos_Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Departamentos_EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamentos_Empleados' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Departamentos_EmpleadosColumn) = value
            End Set
        End Property

        Public Property InfDepartamentos_Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.InfDepartamentos_EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfDepartamentos_Empleados' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.InfDepartamentos_EmpleadosColumn) = value
            End Set
        End Property

        Public Property DiferenciaPrecios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.DiferenciaPreciosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiferenciaPrecios' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.DiferenciaPreciosColumn) = value
            End Set
        End Property

        Public Property Opcion_Buscador() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Opcion_BuscadorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opcion_Buscador' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Opcion_BuscadorColumn) = value
            End Set
        End Property

        Public Property Comisiones_Repartidores() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Comisiones_RepartidoresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comisiones_Repartidores' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Comisiones_RepartidoresColumn) = value
            End Set
        End Property

        Public Property Comisiones_Plus_Repartidores() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Comisiones_Plus_RepartidoresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comisiones_Plus_Repartidores' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Comisiones_Plus_RepartidoresColumn) = value
            End Set
        End Property

        Public Property Activar_Demo_Vending() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Activar_Demo_VendingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Demo_Vending' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Activar_Demo_VendingColumn) = value
            End Set
        End Property

        Public Property MultiCajon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.MultiCajonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MultiCajon' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.MultiCajonColumn) = value
            End Set
        End Property

        Public Property NoVerderBonos_SinClienteAsignado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.NoVerderBonos_SinClienteAsignadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoVerderBonos_SinClienteAsignado' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.NoVerderBonos_SinClienteAsignadoColumn) = value
            End Set
        End Property

        Public Property EntradaCiegaAlbaC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.EntradaCiegaAlbaCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntradaCiegaAlbaC' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.EntradaCiegaAlbaCColumn) = value
            End Set
        End Property

        Public Property PedirFechaEncargosPan() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.PedirFechaEncargosPanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedirFechaEncargosPan' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.PedirFechaEncargosPanColumn) = value
            End Set
        End Property

        Public Property UnificarClientesSDO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.UnificarClientesSDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnificarClientesSDO' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.UnificarClientesSDOColumn) = value
            End Set
        End Property

        Public Property Activar_Demo_Jalsavelnda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Activar_Demo_JalsavelndaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Demo_Jalsavelnda' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Activar_Demo_JalsavelndaColumn) = value
            End Set
        End Property

        Public Property Diseno_Reservas_Hosteleria() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Diseno_Reservas_HosteleriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Reservas_Hosteleria' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Diseno_Reservas_HosteleriaColumn) = value
            End Set
        End Property

        Public Property EnPlus_HeredarColorDepar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.EnPlus_HeredarColorDeparColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnPlus_HeredarColorDepar' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.EnPlus_HeredarColorDeparColumn) = value
            End Set
        End Property

        Public Property Traspasos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.TraspasosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Traspasos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.TraspasosColumn) = value
            End Set
        End Property

        Public Property Traspasos_Mesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Traspasos_MesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Traspasos_Mesas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Traspasos_MesasColumn) = value
            End Set
        End Property

        Public Property Descripcion_ACuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Descripcion_ACuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_ACuenta' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Descripcion_ACuentaColumn) = value
            End Set
        End Property

        Public Property LineasDetalle_CajonAutom() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.LineasDetalle_CajonAutomColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineasDetalle_CajonAutom' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.LineasDetalle_CajonAutomColumn) = value
            End Set
        End Property

        Public Property Color_Tecla_Base() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Color_Tecla_BaseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Tecla_Base' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Color_Tecla_BaseColumn) = value
            End Set
        End Property

        Public Property Color_Tecla_Texto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Color_Tecla_TextoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Tecla_Texto' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Color_Tecla_TextoColumn) = value
            End Set
        End Property

        Public Property NoAbrirCaja_SiFechaSiatemaDiferente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.NoAbrirCaja_SiFechaSiatemaDiferenteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoAbrirCaja_SiFechaSiatemaDiferente' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.NoAbrirCaja_SiFechaSiatemaDiferenteColumn) = value
            End Set
        End Property

        Public Property EmpleadosCierres() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.EmpleadosCierresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpleadosCierres' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.EmpleadosCierresColumn) = value
            End Set
        End Property

        Public Property PreguntarEnviarEmail_AlCrearCliente_Pel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.PreguntarEnviarEmail_AlCrearCliente_PelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreguntarEnviarEmail_AlCrearCliente_Pel' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.PreguntarEnviarEmail_AlCrearCliente_PelColumn) = value
            End Set
        End Property

        Public Property DocumentosConComprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.DocumentosConComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentosConComprobante' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.DocumentosConComprobanteColumn) = value
            End Set
        End Property

        Public Property EnSeparacionDeMesas_Tpv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.EnSeparacionDeMesas_TpvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnSeparacionDeMesas_Tpv' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.EnSeparacionDeMesas_TpvColumn) = value
            End Set
        End Property

        Public Property EnDivisionDeMesas_Tpv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.EnDivisionDeMesas_TpvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnDivisionDeMesas_Tpv' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.EnDivisionDeMesas_TpvColumn) = value
            End Set
        End Property

        Public Property ActivarReservas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.ActivarReservasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActivarReservas' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.ActivarReservasColumn) = value
            End Set
        End Property

        Public Property Opciones_NumeracionInformes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Opciones_NumeracionInformesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opciones_NumeracionInformes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Opciones_NumeracionInformesColumn) = value
            End Set
        End Property

        Public Property NumeroReferenciaAnulaciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.NumeroReferenciaAnulacionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroReferenciaAnulaciones' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.NumeroReferenciaAnulacionesColumn) = value
            End Set
        End Property

        Public Property Sincronizacion_NombreMaquinaAgente() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Sincronizacion_NombreMaquinaAgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sincronizacion_NombreMaquinaAgente' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Sincronizacion_NombreMaquinaAgenteColumn) = value
            End Set
        End Property

        Public Property Sincronizacion_IPAgenteRemoto() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Sincronizacion_IPAgenteRemotoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sincronizacion_IPAgenteRemoto' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Sincronizacion_IPAgenteRemotoColumn) = value
            End Set
        End Property

        Public Property Sincronizacion_PuertoAgenteRemoto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Sincronizacion_PuertoAgenteRemotoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sincronizacion_PuertoAgenteRemoto' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Sincronizacion_PuertoAgenteRemotoColumn) = value
            End Set
        End Property

        Public Property Sincronizacion_IDBaseDatos() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Sincronizacion_IDBaseDatosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sincronizacion_IDBaseDatos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Sincronizacion_IDBaseDatosColumn) = value
            End Set
        End Property

        Public Property Sincronizacion_Activar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Sincronizacion_ActivarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sincronizacion_Activar' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Sincronizacion_ActivarColumn) = value
            End Set
        End Property

        Public Property Sincronizacion_TokenAcceso() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Sincronizacion_TokenAccesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sincronizacion_TokenAcceso' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Sincronizacion_TokenAccesoColumn) = value
            End Set
        End Property

        Public Property Sincronizacion_IntervaloEnvio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Sincronizacion_IntervaloEnvioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sincronizacion_IntervaloEnvio' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Sincronizacion_IntervaloEnvioColumn) = value
            End Set
        End Property

        Public Property Sincronizacion_IntervaloRecepcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Sincronizacion_IntervaloRecepcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sincronizacion_IntervaloRecepcion' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Sincronizacion_IntervaloRecepcionColumn) = value
            End Set
        End Property

        Public Property Sincronizacion_DescripcionBD() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Sincronizacion_DescripcionBDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sincronizacion_DescripcionBD' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Sincronizacion_DescripcionBDColumn) = value
            End Set
        End Property

        Public Property NumComandaWeblink() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.NumComandaWeblinkColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumComandaWeblink' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.NumComandaWeblinkColumn) = value
            End Set
        End Property

        Public Property ControlFiscalActivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.ControlFiscalActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlFiscalActivo' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.ControlFiscalActivoColumn) = value
            End Set
        End Property

        Public Property NuevaNumeracionInformes() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.NuevaNumeracionInformesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NuevaNumeracionInformes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.NuevaNumeracionInformesColumn) = value
            End Set
        End Property

        Public Property ABC_PlusDepartamentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.ABC_PlusDepartamentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ABC_PlusDepartamentos' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.ABC_PlusDepartamentosColumn) = value
            End Set
        End Property

        Public Property NuevaConfigInformes() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.NuevaConfigInformesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NuevaConfigInformes' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.NuevaConfigInformesColumn) = value
            End Set
        End Property

        Public Property Activar_Demo_SyleNex() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.Activar_Demo_SyleNexColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Demo_SyleNex' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.Activar_Demo_SyleNexColumn) = value
            End Set
        End Property

        Public Property ImporteMaximoFacturarComanda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.ImporteMaximoFacturarComandaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporteMaximoFacturarComanda' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.ImporteMaximoFacturarComandaColumn) = value
            End Set
        End Property

        Public Property NoHacerFacturasGestion_SiFechaSistemaDiferente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.NoHacerFacturasGestion_SiFechaSistemaDiferenteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoHacerFacturasGestion_SiFechaSistemaDiferente' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.NoHacerFacturasGestion_SiFechaSistemaDiferenteColumn) = value
            End Set
        End Property

        Public Property TipoActualizacionAutomaticaDatosRed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.TipoActualizacionAutomaticaDatosRedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoActualizacionAutomaticaDatosRed' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.TipoActualizacionAutomaticaDatosRedColumn) = value
            End Set
        End Property

        Public Property TipoActualizacionDocumentosComu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.TipoActualizacionDocumentosComuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoActualizacionDocumentosComu' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.TipoActualizacionDocumentosComuColumn) = value
            End Set
        End Property

        Public Property ControlFiscalTipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.ControlFiscalTipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlFiscalTipo' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.ControlFiscalTipoColumn) = value
            End Set
        End Property

        Public Property NIF_EmisorPorDefecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableParamGenerales.NIF_EmisorPorDefectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIF_EmisorPorDefecto' in table 'ParamGenerales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamGenerales.NIF_EmisorPorDefectoColumn) = value
            End Set
        End Property
    End Class

    Public Class ParamGeneralesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ParamGeneralesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ParamGeneralesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ParamGeneralesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Namespace DsParamGeneralesTableAdapters

    Partial Public Class ParamGeneralesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ParamGenerales"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Tipo_Precio_Desglose_Almacen", "Tipo_Precio_Desglose_Almacen")
            tableMapping.ColumnMappings.Add("Abc_Plus", "Abc_Plus")
            tableMapping.ColumnMappings.Add("Plus_Dtos", "Plus_Dtos")
            tableMapping.ColumnMappings.Add("Plus_Empleados", "Plus_Empleados")
            tableMapping.ColumnMappings.Add("Departamento_Ventas", "Departamento_Ventas")
            tableMapping.ColumnMappings.Add("Departamentos_Personal", "Departamentos_Personal")
            tableMapping.ColumnMappings.Add("Departamentos_General", "Departamentos_General")
            tableMapping.ColumnMappings.Add("Departamentos_Desglosado", "Departamentos_Desglosado")
            tableMapping.ColumnMappings.Add("Plus_Venta", "Plus_Venta")
            tableMapping.ColumnMappings.Add("Plus_Personal", "Plus_Personal")
            tableMapping.ColumnMappings.Add("Plus_General", "Plus_General")
            tableMapping.ColumnMappings.Add("Plus_Depar_Venta", "Plus_Depar_Venta")
            tableMapping.ColumnMappings.Add("Plus_Depar_Personal", "Plus_Depar_Personal")
            tableMapping.ColumnMappings.Add("Plus_Depar_General", "Plus_Depar_General")
            tableMapping.ColumnMappings.Add("Plus_Desglosado", "Plus_Desglosado")
            tableMapping.ColumnMappings.Add("Nombre_Impuesto_Largo", "Nombre_Impuesto_Largo")
            tableMapping.ColumnMappings.Add("Nombre_Impuesto_Corto", "Nombre_Impuesto_Corto")
            tableMapping.ColumnMappings.Add("Apuntes_Caja", "Apuntes_Caja")
            tableMapping.ColumnMappings.Add("Tickets_Barra", "Tickets_Barra")
            tableMapping.ColumnMappings.Add("Tickets_Mesas", "Tickets_Mesas")
            tableMapping.ColumnMappings.Add("Facturas_Albaranes", "Facturas_Albaranes")
            tableMapping.ColumnMappings.Add("Resumen_Total", "Resumen_Total")
            tableMapping.ColumnMappings.Add("InfDepar_Ventas", "InfDepar_Ventas")
            tableMapping.ColumnMappings.Add("InfDepar_Personal", "InfDepar_Personal")
            tableMapping.ColumnMappings.Add("InfDepar_General", "InfDepar_General")
            tableMapping.ColumnMappings.Add("InfPlus_Venta", "InfPlus_Venta")
            tableMapping.ColumnMappings.Add("InfPlus_Personal", "InfPlus_Personal")
            tableMapping.ColumnMappings.Add("InfPlus_General", "InfPlus_General")
            tableMapping.ColumnMappings.Add("InfPlus_Depar_Ventas", "InfPlus_Depar_Ventas")
            tableMapping.ColumnMappings.Add("InfPlus_Depar_Personal", "InfPlus_Depar_Personal")
            tableMapping.ColumnMappings.Add("InfPlus_Depar_General", "InfPlus_Depar_General")
            tableMapping.ColumnMappings.Add("Horas", "Horas")
            tableMapping.ColumnMappings.Add("Detalle_Horas", "Detalle_Horas")
            tableMapping.ColumnMappings.Add("Articulos_Horas", "Articulos_Horas")
            tableMapping.ColumnMappings.Add("Seguimiento_Articulo", "Seguimiento_Articulo")
            tableMapping.ColumnMappings.Add("Anulaciones", "Anulaciones")
            tableMapping.ColumnMappings.Add("Empleados", "Empleados")
            tableMapping.ColumnMappings.Add("Resumen_Diario", "Resumen_Diario")
            tableMapping.ColumnMappings.Add("Total_Ventas", "Total_Ventas")
            tableMapping.ColumnMappings.Add("Arqueo_Caja", "Arqueo_Caja")
            tableMapping.ColumnMappings.Add("Abonos", "Abonos")
            tableMapping.ColumnMappings.Add("Comisiones", "Comisiones")
            tableMapping.ColumnMappings.Add("Comisiones_Plus", "Comisiones_Plus")
            tableMapping.ColumnMappings.Add("Traspaso_Hotel", "Traspaso_Hotel")
            tableMapping.ColumnMappings.Add("Mesas", "Mesas")
            tableMapping.ColumnMappings.Add("Facturas_Pendientes", "Facturas_Pendientes")
            tableMapping.ColumnMappings.Add("Invitaciones", "Invitaciones")
            tableMapping.ColumnMappings.Add("Personal", "Personal")
            tableMapping.ColumnMappings.Add("Propinas", "Propinas")
            tableMapping.ColumnMappings.Add("Invitaciones_Mesas", "Invitaciones_Mesas")
            tableMapping.ColumnMappings.Add("Menus", "Menus")
            tableMapping.ColumnMappings.Add("FastFood", "FastFood")
            tableMapping.ColumnMappings.Add("Tickedts_Agrupados", "Tickedts_Agrupados")
            tableMapping.ColumnMappings.Add("Descuentos", "Descuentos")
            tableMapping.ColumnMappings.Add("Resumen_Iva", "Resumen_Iva")
            tableMapping.ColumnMappings.Add("InfPlus_Empleados", "InfPlus_Empleados")
            tableMapping.ColumnMappings.Add("Plus_Descuentos", "Plus_Descuentos")
            tableMapping.ColumnMappings.Add("Tickets_Empleados", "Tickets_Empleados")
            tableMapping.ColumnMappings.Add("InfAbc_Plus", "InfAbc_Plus")
            tableMapping.ColumnMappings.Add("Combinados", "Combinados")
            tableMapping.ColumnMappings.Add("Agrupacion_Plus", "Agrupacion_Plus")
            tableMapping.ColumnMappings.Add("Packs", "Packs")
            tableMapping.ColumnMappings.Add("InfDepar_Desglosado", "InfDepar_Desglosado")
            tableMapping.ColumnMappings.Add("InfPlus_Desglosados", "InfPlus_Desglosados")
            tableMapping.ColumnMappings.Add("Dias_Semana", "Dias_Semana")
            tableMapping.ColumnMappings.Add("Anulaciones_Mesas", "Anulaciones_Mesas")
            tableMapping.ColumnMappings.Add("Caja_Por_Conceptos", "Caja_Por_Conceptos")
            tableMapping.ColumnMappings.Add("Albaranes", "Albaranes")
            tableMapping.ColumnMappings.Add("Caja_Fra_Detallado", "Caja_Fra_Detallado")
            tableMapping.ColumnMappings.Add("Tiempo_Apertura_Mesas_Anterior", "Tiempo_Apertura_Mesas_Anterior")
            tableMapping.ColumnMappings.Add("Tiempo_Cierre_Mesas", "Tiempo_Cierre_Mesas")
            tableMapping.ColumnMappings.Add("Impresora_Informes", "Impresora_Informes")
            tableMapping.ColumnMappings.Add("Impresora_Cajon", "Impresora_Cajon")
            tableMapping.ColumnMappings.Add("Informes_Codigo_Desc", "Informes_Codigo_Desc")
            tableMapping.ColumnMappings.Add("Hora_Informes", "Hora_Informes")
            tableMapping.ColumnMappings.Add("Impresora_CintaControl", "Impresora_CintaControl")
            tableMapping.ColumnMappings.Add("Usar_ParamGeneral_ParamTerminal", "Usar_ParamGeneral_ParamTerminal")
            tableMapping.ColumnMappings.Add("Numero_Cocina", "Numero_Cocina")
            tableMapping.ColumnMappings.Add("Digitos_Numero_Cocina", "Digitos_Numero_Cocina")
            tableMapping.ColumnMappings.Add("Agrupacion1", "Agrupacion1")
            tableMapping.ColumnMappings.Add("Agrupacion2", "Agrupacion2")
            tableMapping.ColumnMappings.Add("Agrupacion3", "Agrupacion3")
            tableMapping.ColumnMappings.Add("Omitir_Unid_Act_Almacen", "Omitir_Unid_Act_Almacen")
            tableMapping.ColumnMappings.Add("Tipo_Control_Stock", "Tipo_Control_Stock")
            tableMapping.ColumnMappings.Add("Act_Stock_Recibir_Comunicaciones", "Act_Stock_Recibir_Comunicaciones")
            tableMapping.ColumnMappings.Add("Activar_Fidelizacion", "Activar_Fidelizacion")
            tableMapping.ColumnMappings.Add("Facturas_Rectificativas", "Facturas_Rectificativas")
            tableMapping.ColumnMappings.Add("Num_Comanda_SDO", "Num_Comanda_SDO")
            tableMapping.ColumnMappings.Add("Tipo_Oferta_SDO", "Tipo_Oferta_SDO")
            tableMapping.ColumnMappings.Add("Tipo_Precio_Oferta", "Tipo_Precio_Oferta")
            tableMapping.ColumnMappings.Add("Dto_Oferta", "Dto_Oferta")
            tableMapping.ColumnMappings.Add("Aplicar_OfertaSDO_En_Tickets", "Aplicar_OfertaSDO_En_Tickets")
            tableMapping.ColumnMappings.Add("Usar_DirecTel_En_Comandas_SDO", "Usar_DirecTel_En_Comandas_SDO")
            tableMapping.ColumnMappings.Add("Al_Cerrar_Dia_Con_Turno", "Al_Cerrar_Dia_Con_Turno")
            tableMapping.ColumnMappings.Add("Al_Cerrar_Dia_Sin_Turno", "Al_Cerrar_Dia_Sin_Turno")
            tableMapping.ColumnMappings.Add("Precio_Mitades_Fastfood", "Precio_Mitades_Fastfood")
            tableMapping.ColumnMappings.Add("Inicio_Cta_Clientes", "Inicio_Cta_Clientes")
            tableMapping.ColumnMappings.Add("Digitos_Cta_Clientes", "Digitos_Cta_Clientes")
            tableMapping.ColumnMappings.Add("Inicio_Cta_Proveedores", "Inicio_Cta_Proveedores")
            tableMapping.ColumnMappings.Add("Digitos_Cta_Proveedores", "Digitos_Cta_Proveedores")
            tableMapping.ColumnMappings.Add("Abonos_Documentos", "Abonos_Documentos")
            tableMapping.ColumnMappings.Add("Activar_Trazabilidad", "Activar_Trazabilidad")
            tableMapping.ColumnMappings.Add("Punto_Verde_En_Compras", "Punto_Verde_En_Compras")
            tableMapping.ColumnMappings.Add("Punto_Verde_En_Ventas", "Punto_Verde_En_Ventas")
            tableMapping.ColumnMappings.Add("PrecioCosteBeneficio_PorArticulo_PorAlmacen", "PrecioCosteBeneficio_PorArticulo_PorAlmacen")
            tableMapping.ColumnMappings.Add("PrecioCosteAlbaCompra_PorArticulo_PorAlmacen", "PrecioCosteAlbaCompra_PorArticulo_PorAlmacen")
            tableMapping.ColumnMappings.Add("Num_Decimales_Precio_Venta", "Num_Decimales_Precio_Venta")
            tableMapping.ColumnMappings.Add("Num_Decimales_Unidades_Venta", "Num_Decimales_Unidades_Venta")
            tableMapping.ColumnMappings.Add("Control_Numeracion_Vales", "Control_Numeracion_Vales")
            tableMapping.ColumnMappings.Add("SerieFacturacion_Por_Defecto", "SerieFacturacion_Por_Defecto")
            tableMapping.ColumnMappings.Add("SerieCompras_Por_Defecto", "SerieCompras_Por_Defecto")
            tableMapping.ColumnMappings.Add("Plu_Entregas_Cta_Encargos", "Plu_Entregas_Cta_Encargos")
            tableMapping.ColumnMappings.Add("Activar_NumerosDeSerie", "Activar_NumerosDeSerie")
            tableMapping.ColumnMappings.Add("Numero_Consumiciones", "Numero_Consumiciones")
            tableMapping.ColumnMappings.Add("Tipo_Impresion_Informes", "Tipo_Impresion_Informes")
            tableMapping.ColumnMappings.Add("CierreCentralizado_ImpresionDINA4", "CierreCentralizado_ImpresionDINA4")
            tableMapping.ColumnMappings.Add("CierreCentralizado_ImpresoraInformes", "CierreCentralizado_ImpresoraInformes")
            tableMapping.ColumnMappings.Add("CierreCentralizado_HoraInformes", "CierreCentralizado_HoraInformes")
            tableMapping.ColumnMappings.Add("CierreCentralizado_ListarInformesPor", "CierreCentralizado_ListarInformesPor")
            tableMapping.ColumnMappings.Add("Entradas_RelacionesPublicas", "Entradas_RelacionesPublicas")
            tableMapping.ColumnMappings.Add("Consumiciones", "Consumiciones")
            tableMapping.ColumnMappings.Add("Suplementos", "Suplementos")
            tableMapping.ColumnMappings.Add("Aperturas_Cajon", "Aperturas_Cajon")
            tableMapping.ColumnMappings.Add("Proporciones", "Proporciones")
            tableMapping.ColumnMappings.Add("Margenes", "Margenes")
            tableMapping.ColumnMappings.Add("Doc_Empleado_Resumido", "Doc_Empleado_Resumido")
            tableMapping.ColumnMappings.Add("Opc_Consumiciones", "Opc_Consumiciones")
            tableMapping.ColumnMappings.Add("Visualizar_Coste_EnVenta", "Visualizar_Coste_EnVenta")
            tableMapping.ColumnMappings.Add("Visualizar_Beneficio_EnVenta", "Visualizar_Beneficio_EnVenta")
            tableMapping.ColumnMappings.Add("Visualizar_Unidades_EnComprobacionStock", "Visualizar_Unidades_EnComprobacionStock")
            tableMapping.ColumnMappings.Add("Avisar_Salida_Handy", "Avisar_Salida_Handy")
            tableMapping.ColumnMappings.Add("Control_Acceso_Clientes", "Control_Acceso_Clientes")
            tableMapping.ColumnMappings.Add("Plus_Productos_Servicios", "Plus_Productos_Servicios")
            tableMapping.ColumnMappings.Add("Exportar_ComprobacionStock", "Exportar_ComprobacionStock")
            tableMapping.ColumnMappings.Add("Detalle_PlusTyC", "Detalle_PlusTyC")
            tableMapping.ColumnMappings.Add("Plus_Por_Salones", "Plus_Por_Salones")
            tableMapping.ColumnMappings.Add("Num_Plus_por_Salon", "Num_Plus_por_Salon")
            tableMapping.ColumnMappings.Add("Num_AperturasCajon_Detallado", "Num_AperturasCajon_Detallado")
            tableMapping.ColumnMappings.Add("Num_DiasSemana", "Num_DiasSemana")
            tableMapping.ColumnMappings.Add("TotalVentas", "TotalVentas")
            tableMapping.ColumnMappings.Add("IvaAbonos", "IvaAbonos")
            tableMapping.ColumnMappings.Add("Activar_Idioma_Venta_Carta", "Activar_Idioma_Venta_Carta")
            tableMapping.ColumnMappings.Add("Idioma1_Activo", "Idioma1_Activo")
            tableMapping.ColumnMappings.Add("Descripcion_Idioma1", "Descripcion_Idioma1")
            tableMapping.ColumnMappings.Add("Ruta_Bandera_Idioma1", "Ruta_Bandera_Idioma1")
            tableMapping.ColumnMappings.Add("Idioma2_Activo", "Idioma2_Activo")
            tableMapping.ColumnMappings.Add("Descripcion_Idioma2", "Descripcion_Idioma2")
            tableMapping.ColumnMappings.Add("Ruta_Bandera_Idioma2", "Ruta_Bandera_Idioma2")
            tableMapping.ColumnMappings.Add("Idioma3_Activo", "Idioma3_Activo")
            tableMapping.ColumnMappings.Add("Descripcion_Idioma3", "Descripcion_Idioma3")
            tableMapping.ColumnMappings.Add("Ruta_Bandera_Idioma3", "Ruta_Bandera_Idioma3")
            tableMapping.ColumnMappings.Add("Idioma4_Activo", "Idioma4_Activo")
            tableMapping.ColumnMappings.Add("Descripcion_Idioma4", "Descripcion_Idioma4")
            tableMapping.ColumnMappings.Add("Ruta_Bandera_Idioma4", "Ruta_Bandera_Idioma4")
            tableMapping.ColumnMappings.Add("CajaTerminales", "CajaTerminales")
            tableMapping.ColumnMappings.Add("InvitacionesMotivos", "InvitacionesMotivos")
            tableMapping.ColumnMappings.Add("Activar_Idiomas_EnDocumentos", "Activar_Idiomas_EnDocumentos")
            tableMapping.ColumnMappings.Add("AvisarEnTpv_StockNegativo", "AvisarEnTpv_StockNegativo")
            tableMapping.ColumnMappings.Add("InvitacionesMotivosAgrupado", "InvitacionesMotivosAgrupado")
            tableMapping.ColumnMappings.Add("Productos_Servicios_Empleados", "Productos_Servicios_Empleados")
            tableMapping.ColumnMappings.Add("NoSumarImporteEnCaja_ValesRecibidos", "NoSumarImporteEnCaja_ValesRecibidos")
            tableMapping.ColumnMappings.Add("Departamentos_Empleados", "Departamentos_Empleados")
            tableMapping.ColumnMappings.Add("InfDepartamentos_Empleados", "InfDepartamentos_Empleados")
            tableMapping.ColumnMappings.Add("DiferenciaPrecios", "DiferenciaPrecios")
            tableMapping.ColumnMappings.Add("Opcion_Buscador", "Opcion_Buscador")
            tableMapping.ColumnMappings.Add("Comisiones_Repartidores", "Comisiones_Repartidores")
            tableMapping.ColumnMappings.Add("Comisiones_Plus_Repartidores", "Comisiones_Plus_Repartidores")
            tableMapping.ColumnMappings.Add("Activar_Demo_Vending", "Activar_Demo_Vending")
            tableMapping.ColumnMappings.Add("MultiCajon", "MultiCajon")
            tableMapping.ColumnMappings.Add("NoVerderBonos_SinClienteAsignado", "NoVerderBonos_SinClienteAsignado")
            tableMapping.ColumnMappings.Add("EntradaCiegaAlbaC", "EntradaCiegaAlbaC")
            tableMapping.ColumnMappings.Add("PedirFechaEncargosPan", "PedirFechaEncargosPan")
            tableMapping.ColumnMappings.Add("UnificarClientesSDO", "UnificarClientesSDO")
            tableMapping.ColumnMappings.Add("Activar_Demo_Jalsavelnda", "Activar_Demo_Jalsavelnda")
            tableMapping.ColumnMappings.Add("Diseno_Reservas_Hosteleria", "Diseno_Reservas_Hosteleria")
            tableMapping.ColumnMappings.Add("EnPlus_HeredarColorDepar", "EnPlus_HeredarColorDepar")
            tableMapping.ColumnMappings.Add("Traspasos", "Traspasos")
            tableMapping.ColumnMappings.Add("Traspasos_Mesas", "Traspasos_Mesas")
            tableMapping.ColumnMappings.Add("Descripcion_ACuenta", "Descripcion_ACuenta")
            tableMapping.ColumnMappings.Add("LineasDetalle_CajonAutom", "LineasDetalle_CajonAutom")
            tableMapping.ColumnMappings.Add("Color_Tecla_Base", "Color_Tecla_Base")
            tableMapping.ColumnMappings.Add("Color_Tecla_Texto", "Color_Tecla_Texto")
            tableMapping.ColumnMappings.Add("NoAbrirCaja_SiFechaSiatemaDiferente", "NoAbrirCaja_SiFechaSiatemaDiferente")
            tableMapping.ColumnMappings.Add("EmpleadosCierres", "EmpleadosCierres")
            tableMapping.ColumnMappings.Add("PreguntarEnviarEmail_AlCrearCliente_Pel", "PreguntarEnviarEmail_AlCrearCliente_Pel")
            tableMapping.ColumnMappings.Add("DocumentosConComprobante", "DocumentosConComprobante")
            tableMapping.ColumnMappings.Add("EnSeparacionDeMesas_Tpv", "EnSeparacionDeMesas_Tpv")
            tableMapping.ColumnMappings.Add("EnDivisionDeMesas_Tpv", "EnDivisionDeMesas_Tpv")
            tableMapping.ColumnMappings.Add("ActivarReservas", "ActivarReservas")
            tableMapping.ColumnMappings.Add("Opciones_NumeracionInformes", "Opciones_NumeracionInformes")
            tableMapping.ColumnMappings.Add("NumeroReferenciaAnulaciones", "NumeroReferenciaAnulaciones")
            tableMapping.ColumnMappings.Add("Sincronizacion_NombreMaquinaAgente", "Sincronizacion_NombreMaquinaAgente")
            tableMapping.ColumnMappings.Add("Sincronizacion_IPAgenteRemoto", "Sincronizacion_IPAgenteRemoto")
            tableMapping.ColumnMappings.Add("Sincronizacion_PuertoAgenteRemoto", "Sincronizacion_PuertoAgenteRemoto")
            tableMapping.ColumnMappings.Add("Sincronizacion_IDBaseDatos", "Sincronizacion_IDBaseDatos")
            tableMapping.ColumnMappings.Add("Sincronizacion_Activar", "Sincronizacion_Activar")
            tableMapping.ColumnMappings.Add("Sincronizacion_TokenAcceso", "Sincronizacion_TokenAcceso")
            tableMapping.ColumnMappings.Add("Sincronizacion_IntervaloEnvio", "Sincronizacion_IntervaloEnvio")
            tableMapping.ColumnMappings.Add("Sincronizacion_IntervaloRecepcion", "Sincronizacion_IntervaloRecepcion")
            tableMapping.ColumnMappings.Add("Sincronizacion_DescripcionBD", "Sincronizacion_DescripcionBD")
            tableMapping.ColumnMappings.Add("NumComandaWeblink", "NumComandaWeblink")
            tableMapping.ColumnMappings.Add("ControlFiscalActivo", "ControlFiscalActivo")
            tableMapping.ColumnMappings.Add("NuevaNumeracionInformes", "NuevaNumeracionInformes")
            tableMapping.ColumnMappings.Add("ABC_PlusDepartamentos", "ABC_PlusDepartamentos")
            tableMapping.ColumnMappings.Add("NuevaConfigInformes", "NuevaConfigInformes")
            tableMapping.ColumnMappings.Add("Activar_Demo_SyleNex", "Activar_Demo_SyleNex")
            tableMapping.ColumnMappings.Add("ImporteMaximoFacturarComanda", "ImporteMaximoFacturarComanda")
            tableMapping.ColumnMappings.Add("NoHacerFacturasGestion_SiFechaSistemaDiferente", "NoHacerFacturasGestion_SiFechaSistemaDiferente")
            tableMapping.ColumnMappings.Add("TipoActualizacionAutomaticaDatosRed", "TipoActualizacionAutomaticaDatosRed")
            tableMapping.ColumnMappings.Add("TipoActualizacionDocumentosComu", "TipoActualizacionDocumentosComu")
            tableMapping.ColumnMappings.Add("ControlFiscalTipo", "ControlFiscalTipo")
            tableMapping.ColumnMappings.Add("NIF_EmisorPorDefecto", "NIF_EmisorPorDefecto")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[ParamGenerales] WHERE (([Codigo] = @Original_Codigo) AND ([Tipo_Precio_Desglose_Almacen] = @Original_Tipo_Precio_Desglose_Almacen) AND ([Abc_Plus] = @Original_Abc_Plus) AND ([Plus_Dtos] = @Original_Plus_Dtos) AND ([Plus_Empleados] = @Original_Plus_Empleados) AND ([Departamento_Ventas] = @Original_Departamento_Ventas) AND ([Departamentos_Personal] = @Original_Departamentos_Personal) AND ([Departamentos_General] = @Original_Departamentos_General) AND ([Departamentos_Desglosado] = @Original_Departamentos_Desglosado) AND ([Plus_Venta] = @Original_Plus_Venta) AND ([Plus_Personal] = @Original_Plus_Personal) AND ([Plus_General] = @Original_Plus_General) AND ([Plus_Depar_Venta] = @Original_Plus_Depar_Venta) AND ([Plus_Depar_Personal] = @Original_Plus_Depar_Personal) AND ([Plus_Depar_General] = @Original_Plus_Depar_General) AND ([Plus_Desglosado] = @Original_Plus_Desglosado) AND ([Nombre_Impuesto_Largo] = @Original_Nombre_Impuesto_Largo) AND ([Nombre_Impuesto_Corto] = @Original_Nombre_Impuesto_Corto) AND ([Apuntes_Caja] = @Original_Apuntes_Caja) AND ([Tickets_Barra] = @Original_Tickets_Barra) AND ([Tickets_Mesas] = @Original_Tickets_Mesas) AND ([Facturas_Albaranes] = @Original_Facturas_Albaranes) AND ([Resumen_Total] = @Original_Resumen_Total) AND ([InfDepar_Ventas] = @Original_InfDepar_Ventas) AND ([InfDepar_Personal] = @Original_InfDepar_Personal) AND ([InfDepar_General] = @Original_InfDepar_General) AND ([InfPlus_Venta] = @Original_InfPlus_Venta) AND ([InfPlus_Personal] = @Original_InfPlus_Personal) AND ([InfPlus_General] = @Original_InfPlus_General) AND ([InfPlus_Depar_Ventas] = @Original_InfPlus_Depar_Ventas) AND ([InfPlus_Depar_Personal] = @Original_InfPlus_Depar_Personal) AND ([InfPlus_Depar_General] = @Original_InfPlus_Depar_General) AND ([Horas] = @Original_Horas) AND ([Detalle_Horas] = @Original_Detalle_Horas) AND ([Articulos_Horas] = @Original_Articulos_Horas) AND ([Seguimiento_Articulo] = @Original_Seguimiento_Articulo) AND ([Anulaciones] = @Original_Anulaciones) AND ([Empleados] = @Original_Empleados) AND ([Resumen_Diario] = @Original_Resumen_Diario) AND ([Total_Ventas] = @Original_Total_Ventas) AND ([Arqueo_Caja] = @Original_Arqueo_Caja) AND ([Abonos] = @Original_Abonos) AND ([Comisiones] = @Original_Comisiones) AND ([Comisiones_Plus] = @Original_Comisiones_Plus) AND ([Traspaso_Hotel] = @Original_Traspaso_Hotel) AND ([Mesas] = @Original_Mesas) AND ([Facturas_Pendientes] = @Original_Facturas_Pendientes) AND ([Invitaciones] = @Original_Invitaciones) AND ([Personal] = @Original_Personal) AND ([Propinas] = @Original_Propinas) AND ([Invitaciones_Mesas] = @Original_Invitaciones_Mesas) AND ([Menus] = @Original_Menus) AND ([FastFood] = @Original_FastFood) AND ([Tickedts_Agrupados] = @Original_Tickedts_Agrupados) AND ([Descuentos] = @Original_Descuentos) AND ([Resumen_Iva] = @Original_Resumen_Iva) AND ([InfPlus_Empleados] = @Original_InfPlus_Empleados) AND ([Plus_Descuentos] = @Original_Plus_Descuentos) AND ([Tickets_Empleados] = @Original_Tickets_Empleados) AND ([InfAbc_Plus] = @Original_InfAbc_Plus) AND ([Combinados] = @Original_Combinados) AND ([Agrupacion_Plus] = @Original_Agrupacion_Plus) AND ([Packs] = @Original_Packs) AND ([InfDepar_Desglosado] = @Original_InfDepar_Desglosado) AND ([InfPlus_Desglosados] = @Original_InfPlus_Desglosados) AND ([Dias_Semana] = @Original_Dias_Semana) AND ([Anulaciones_Mesas] = @Original_Anulaciones_Mesas) AND ([Caja_Por_Conceptos] = @Original_Caja_Por_Conceptos) AND ([Albaranes] = @Original_Albaranes) AND ([Caja_Fra_Detallado] = @Original_Caja_Fra_Detallado) AND ([Tiempo_Apertura_Mesas_Anterior] = @Original_Tiempo_Apertura_Mesas_Anterior) AND ([Tiempo_Cierre_Mesas] = @Original_Tiempo_Cierre_Mesas) AND ([Impresora_Informes] = @Original_Impresora_Informes) AND ([Impresora_Cajon] = @Original_Impresora_Cajon) AND ([Informes_Codigo_Desc] = @Original_Informes_Codigo_Desc) AND ([Hora_Informes] = @Original_Hora_Informes) AND ([Impresora_CintaControl] = @Original_Impresora_CintaControl) AND ([Usar_ParamGeneral_ParamTerminal] = @Original_Usar_ParamGeneral_ParamTerminal) AND ([Numero_Cocina] = @Original_Numero_Cocina) AND ([Digitos_Numero_Cocina] = @Original_Digitos_Numero_Cocina) AND ([Agrupacion1] = @Original_Agrupacion1) AND ([Agrupacion2] = @Original_Agrupacion2) AND ([Agrupacion3] = @Original_Agrupacion3) AND ([Omitir_Unid_Act_Almacen] = @Original_Omitir_Unid_Act_Almacen) AND ([Tipo_Control_Stock] = @Original_Tipo_Control_Stock) AND ([Act_Stock_Recibir_Comunicaciones] = @Original_Act_Stock_Recibir_Comunicaciones) AND ([Activar_Fidelizacion] = @Original_Activar_Fidelizacion) AND ([Facturas_Rectificativas] = @Original_Facturas_Rectificativas) AND ([Num_Comanda_SDO] = @Original_Num_Comanda_SDO) AND ([Tipo_Oferta_SDO] = @Original_Tipo_Oferta_SDO) AND ([Tipo_Precio_Oferta] = @Original_Tipo_Precio_Oferta) AND ([Dto_Oferta] = @Original_Dto_Oferta) AND ([Aplicar_OfertaSDO_En_Tickets] = @Original_Aplicar_OfertaSDO_En_Tickets) AND ([Usar_DirecTel_En_Comandas_SDO] = @Original_Usar_DirecTel_En_Comandas_SDO) AND ([Al_Cerrar_Dia_Con_Turno] = @Original_Al_Cerrar_Dia_Con_Turno) AND ([Al_Cerrar_Dia_Sin_Turno] = @Original_Al_Cerrar_Dia_Sin_Turno) AND ([Precio_Mitades_Fastfood] = @Original_Precio_Mitades_Fastfood) AND ([Inicio_Cta_Clientes] = @Original_Inicio_Cta_Clientes) AND ([Digitos_Cta_Clientes] = @Original_Digitos_Cta_Clientes) AND ([Inicio_Cta_Proveedores] = @Original_Inicio_Cta_Proveedores) AND ([Digitos_Cta_Proveedores] = @Original_Digitos_Cta_Proveedores) AND ([Abonos_Documentos] = @Original_Abonos_Documentos) AND ([Activar_Trazabilidad] = @Original_Activar_Trazabilidad) AND ([Punto_Verde_En_Compras] = @Original_Punto_Verde_En_Compras) AND ([Punto_Verde_En_Ventas] = @Original_Punto_Verde_En_Ventas) AND ([PrecioCosteBeneficio_PorArticulo_PorAlmacen] = @Original_PrecioCosteBeneficio_PorArticulo_PorAlmacen) AND ([PrecioCosteAlbaCompra_PorArticulo_PorAlmacen] = @Original_PrecioCosteAlbaCompra_PorArticulo_PorAlmacen) AND ([Num_Decimales_Precio_Venta] = @Original_Num_Decimales_Precio_Venta) AND ([Num_Decimales_Unidades_Venta] = @Original_Num_Decimales_Unidades_Venta) AND ([Control_Numeracion_Vales] = @Original_Control_Numeracion_Vales) AND ([SerieFacturacion_Por_Defecto] = @Original_SerieFacturacion_Por_Defecto) AND ([SerieCompras_Por_Defecto] = @Original_SerieCompras_Por_Defecto) AND ([Plu_Entregas_Cta_Encargos] = @Original_Plu_Entregas_Cta_Encargos) AND ([Activar_NumerosDeSerie] = @Original_Activar_NumerosDeSerie) AND ([Numero_Consumiciones] = @Original_Numero_Consumiciones) AND ([Tipo_Impresion_Informes] = @Original_Tipo_Impresion_Informes) AND ([CierreCentralizado_ImpresionDINA4] = @Original_CierreCentralizado_ImpresionDINA4) AND ([CierreCentralizado_ImpresoraInformes] = @Original_CierreCentralizado_ImpresoraInformes) AND ([CierreCentralizado_HoraInformes] = @Original_CierreCentralizado_HoraInformes) AND ([CierreCentralizado_ListarInformesPor] = @Original_CierreCentralizado_ListarInformesPor) AND ([Entradas_RelacionesPublicas] = @Original_Entradas_RelacionesPublicas) AND ([Consumiciones] = @Original_Consumiciones) AND ([Suplementos] = @Original_Suplementos) AND ([Aperturas_Cajon] = @Original_Aperturas_Cajon) AND ([Proporciones] = @Original_Proporciones) AND ([Margenes] = @Original_Margenes) AND ([Doc_Empleado_Resumido] = @Original_Doc_Empleado_Resumido) AND ([Opc_Consumiciones] = @Original_Opc_Consumiciones) AND ([Visualizar_Coste_EnVenta] = @Original_Visualizar_Coste_EnVenta) AND ([Visualizar_Beneficio_EnVenta] = @Original_Visualizar_Beneficio_EnVenta) AND ([Visualizar_Unidades_EnComprobacionStock] = @Original_Visualizar_Unidades_EnComprobacionStock) AND ([Avisar_Salida_Handy] = @Original_Avisar_Salida_Handy) AND ([Control_Acceso_Clientes] = @Original_Control_Acceso_Clientes) AND ([Plus_Productos_Servicios] = @Original_Plus_Productos_Servicios) AND ([Exportar_ComprobacionStock] = @Original_Exportar_ComprobacionStock) AND ([Detalle_PlusTyC] = @Original_Detalle_PlusTyC) AND ([Plus_Por_Salones] = @Original_Plus_Por_Salones) AND ([Num_Plus_por_Salon] = @Original_Num_Plus_por_Salon) AND ([Num_AperturasCajon_Detallado] = @Original_Num_AperturasCajon_Detallado) AND ([Num_DiasSemana] = @Original_Num_DiasSemana) AND ([TotalVentas] = @Original_TotalVentas) AND ([IvaAbonos] = @Original_IvaAbonos) AND ([Activar_Idioma_Venta_Carta] = @Original_Activar_Idioma_Venta_Carta) AND ([Descripcion_Idioma1] = @Original_Descripcion_Idioma1) AND ([Descripcion_Idioma2] = @Original_Descripcion_Idioma2) AND ([Descripcion_Idioma3] = @Original_Descripcion_Idioma3) AND ([Descripcion_Idioma4] = @Original_Descripcion_Idioma4) AND ([Idioma1_Activo] = @Original_Idioma1_Activo) AND ([Idioma2_Activo] = @Original_Idioma2_Activo) AND ([Idioma3_Activo] = @Original_Idioma3_Activo) AND ([Idioma4_Activo] = @Original_Idioma4_Activo) AND ([Ruta_Bandera_Idioma1] = @Original_Ruta_Bandera_Idioma1) AND ([Ruta_Bandera_Idioma2] = @Original_Ruta_Bandera_Idioma2) AND ([Ruta_Bandera_Idioma3] = @Original_Ruta_Bandera_Idioma3) AND ([Ruta_Bandera_Idioma4] = @Original_Ruta_Bandera_Idioma4) AND ([CajaTerminales] = @Original_CajaTerminales) AND ([InvitacionesMotivos] = @Original_InvitacionesMotivos) AND ([Activar_Idiomas_EnDocumentos] = @Original_Activar_Idiomas_EnDocumentos) AND ([AvisarEnTpv_StockNegativo] = @Original_AvisarEnTpv_StockNegativo) AND ([InvitacionesMotivosAgrupado] = @Original_InvitacionesMotivosAgrupado) AND ([Productos_Servicios_Empleados] = @Original_Productos_Servicios_Empleados) AND ([NoSumarImporteEnCaja_ValesRecibidos] = @Original_NoSumarImporteEnCaja_ValesRecibidos) AND ([Departamentos_Empleados] = @Original_Departamentos_Empleados) AND ([InfDepartamentos_Empleados] = @Original_InfDepartamentos_Empleados) AND ([DiferenciaPrecios] = @Original_DiferenciaPrecios) AND ([Opcion_Buscador] = @Original_Opcion_Buscador) AND ([Comisiones_Repartidores] = @Original_Comisiones_Repartidores) AND ([Comisiones_Plus_Repartidores] = @Original_Comisiones_Plus_Repartidores) AND ([Activar_Demo_Vending] = @Original_Activar_Demo_Vending) AND ([MultiCajon] = @Original_MultiCajon) AND ([NoVerderBonos_SinClienteAsignado] = @Original_NoVerderBonos_SinClienteAsignado) AND ([EntradaCiegaAlbaC] = @Original_EntradaCiegaAlbaC) AND ([PedirFechaEncargosPan] = @Original_PedirFechaEncargosPan) AND ([UnificarClientesSDO] = @Original_UnificarClientesSDO) AND ([Activar_Demo_Jalsavelnda] = @Original_Activar_Demo_Jalsavelnda) AND ([Diseno_Reservas_Hosteleria] = @Original_Diseno_Reservas_Hosteleria) AND ([EnPlus_HeredarColorDepar] = @Original_EnPlus_HeredarColorDepar) AND ([Traspasos] = @Original_Traspasos) AND ([Traspasos_Mesas] = @Original_Traspasos_Mesas) AND ([Descripcion_ACuenta] = @Original_Descripcion_ACuenta) AND ([LineasDetalle_CajonAutom] = @Original_LineasDetalle_CajonAutom) AND ([Color_Tecla_Base] = @Original_Color_Tecla_Base) AND ([Color_Tecla_Texto] = @Original_Color_Tecla_Texto) AND ([NoAbrirCaja_SiFechaSiatemaDiferente] = @Original_NoAbrirCaja_SiFechaSiatemaDiferente) AND ([EmpleadosCierres] = @Original_EmpleadosCierres) AND ([PreguntarEnviarEmail_AlCrearCliente_Pel] = @Original_PreguntarEnviarEmail_AlCrearCliente_Pel) AND ([DocumentosConComprobante] = @Original_DocumentosConComprobante) AND ([EnSeparacionDeMesas_Tpv] = @Original_EnSeparacionDeMesas_Tpv) AND ([EnDivisionDeMesas_Tpv] = @Original_EnDivisionDeMesas_Tpv) AND ([ActivarReservas] = @Original_ActivarReservas) AND ([Opciones_NumeracionInformes] = @Original_Opciones_NumeracionInformes) AND ([NumeroReferenciaAnulaciones] = @Original_NumeroReferenciaAnulaciones) AND ([Sincronizacion_NombreMaquinaAgente] = @Original_Sincronizacion_NombreMaquinaAgente) AND ([Sincronizacion_IPAgenteRemoto] = @Original_Sincronizacion_IPAgenteRemoto) AND ([Sincronizacion_PuertoAgenteRemoto] = @Original_Sincronizacion_PuertoAgenteRemoto) AND ([Sincronizacion_IDBaseDatos] = @Original_Sincronizacion_IDBaseDatos) AND ([Sincronizacion_Activar] = @Original_Sincronizacion_Activar) AND ([Sincronizacion_TokenAcceso] = @Original_Sincronizacion_TokenAcceso) AND ([Sincronizacion_IntervaloEnvio] = @Original_Sincronizacion_IntervaloEnvio) AND ([Sincronizacion_IntervaloRecepcion] = @Original_Sincronizacion_IntervaloRecepcion) AND ([Sincronizacion_DescripcionBD] = @Original_Sincronizacion_DescripcionBD) AND ([NumComandaWeblink] = @Original_NumComandaWeblink) AND ([ControlFiscalActivo] = @Original_ControlFiscalActivo) AND ([NuevaNumeracionInformes] = @Original_NuevaNumeracionInformes) AND ([ABC_PlusDepartamentos] = @Original_ABC_PlusDepartamentos) AND ([NuevaConfigInformes] = @Original_NuevaConfigInformes) AND ([ImporteMaximoFacturarComanda] = @Original_ImporteMaximoFacturarComanda) AND ([NoHacerFacturasGestion_SiFechaSistemaDiferente] = @Original_NoHacerFacturasGestion_SiFechaSistemaDiferente) AND ([TipoActualizacionAutomaticaDatosRed] = @Original_TipoActualizacionAutomaticaDatosRed) AND ([TipoActualizacionDocumentosComu] = @Original_TipoActualizacionDocumentosComu) AND ([ControlFiscalTipo] = @Original_ControlFiscalTipo) AND ([NIF_EmisorPorDefecto] = @Original_NIF_EmisorPorDefecto))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Desglose_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Desglose_Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Abc_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abc_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Dtos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Dtos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Desglosado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Depar_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Depar_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Depar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Depar_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Depar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Depar_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Desglosado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Impuesto_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Impuesto_Largo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Impuesto_Corto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Impuesto_Corto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apuntes_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apuntes_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tickets_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tickets_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Resumen_Total", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfDepar_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfDepar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfDepar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Depar_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Depar_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Depar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Depar_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Depar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Depar_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Detalle_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_Horas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Horas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Seguimiento_Articulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Seguimiento_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Resumen_Diario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Diario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Arqueo_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arqueo_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Abonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspaso_Hotel", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspaso_Hotel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Pendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Invitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Propinas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Propinas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Invitaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Menus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Menus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tickedts_Agrupados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickedts_Agrupados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descuentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Resumen_Iva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Descuentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Descuentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tickets_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfAbc_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfAbc_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Combinados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Combinados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agrupacion_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Packs", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfDepar_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_Desglosado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Desglosados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Desglosados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Semana", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Semana", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caja_Por_Conceptos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Por_Conceptos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caja_Fra_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Fra_Detallado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiempo_Apertura_Mesas_Anterior", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Apertura_Mesas_Anterior", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiempo_Cierre_Mesas", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Cierre_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Cajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Informes_Codigo_Desc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Codigo_Desc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_CintaControl", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_CintaControl", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usar_ParamGeneral_ParamTerminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_ParamGeneral_ParamTerminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digitos_Numero_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Digitos_Numero_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agrupacion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agrupacion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agrupacion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Omitir_Unid_Act_Almacen", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Omitir_Unid_Act_Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Control_Stock", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Control_Stock", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Act_Stock_Recibir_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Act_Stock_Recibir_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Fidelizacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Fidelizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Rectificativas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Comanda_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Comanda_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Oferta_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Oferta_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aplicar_OfertaSDO_En_Tickets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_OfertaSDO_En_Tickets", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usar_DirecTel_En_Comandas_SDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_DirecTel_En_Comandas_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Al_Cerrar_Dia_Con_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Al_Cerrar_Dia_Con_Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Al_Cerrar_Dia_Sin_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Al_Cerrar_Dia_Sin_Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Mitades_Fastfood", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Mitades_Fastfood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inicio_Cta_Clientes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_Clientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digitos_Cta_Clientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Digitos_Cta_Clientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inicio_Cta_Proveedores", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_Proveedores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digitos_Cta_Proveedores", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Digitos_Cta_Proveedores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Abonos_Documentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos_Documentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Punto_Verde_En_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_En_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Punto_Verde_En_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_En_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrecioCosteBeneficio_PorArticulo_PorAlmacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteBeneficio_PorArticulo_PorAlmacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrecioCosteAlbaCompra_PorArticulo_PorAlmacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteAlbaCompra_PorArticulo_PorAlmacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Decimales_Precio_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Decimales_Precio_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Decimales_Unidades_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Decimales_Unidades_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Numeracion_Vales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Numeracion_Vales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieFacturacion_Por_Defecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieFacturacion_Por_Defecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieCompras_Por_Defecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieCompras_Por_Defecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plu_Entregas_Cta_Encargos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plu_Entregas_Cta_Encargos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_NumerosDeSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_NumerosDeSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Consumiciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Impresion_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Impresion_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CierreCentralizado_ImpresionDINA4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_ImpresionDINA4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CierreCentralizado_ImpresoraInformes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_ImpresoraInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CierreCentralizado_HoraInformes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_HoraInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CierreCentralizado_ListarInformesPor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_ListarInformesPor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entradas_RelacionesPublicas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entradas_RelacionesPublicas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Consumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplementos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aperturas_Cajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aperturas_Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Proporciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proporciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Margenes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Margenes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Doc_Empleado_Resumido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Doc_Empleado_Resumido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Consumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visualizar_Coste_EnVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Coste_EnVenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visualizar_Beneficio_EnVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Beneficio_EnVenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visualizar_Unidades_EnComprobacionStock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Unidades_EnComprobacionStock", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Avisar_Salida_Handy", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Salida_Handy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Acceso_Clientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Acceso_Clientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Productos_Servicios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Productos_Servicios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Exportar_ComprobacionStock", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Exportar_ComprobacionStock", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Detalle_PlusTyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_PlusTyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Por_Salones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Por_Salones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Plus_por_Salon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Plus_por_Salon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_AperturasCajon_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_AperturasCajon_Detallado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_DiasSemana", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_DiasSemana", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IvaAbonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IvaAbonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Idioma_Venta_Carta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Idioma_Venta_Carta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Idioma1_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma1_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Idioma2_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma2_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Idioma3_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma3_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Idioma4_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma4_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Bandera_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Bandera_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Bandera_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Bandera_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CajaTerminales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CajaTerminales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesMotivos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Idiomas_EnDocumentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Idiomas_EnDocumentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisarEnTpv_StockNegativo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarEnTpv_StockNegativo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesMotivosAgrupado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivosAgrupado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Productos_Servicios_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Productos_Servicios_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoSumarImporteEnCaja_ValesRecibidos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoSumarImporteEnCaja_ValesRecibidos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfDepartamentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepartamentos_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiferenciaPrecios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiferenciaPrecios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_Buscador", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_Buscador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones_Repartidores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Repartidores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones_Plus_Repartidores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Plus_Repartidores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Demo_Vending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Demo_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MultiCajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MultiCajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoVerderBonos_SinClienteAsignado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoVerderBonos_SinClienteAsignado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EntradaCiegaAlbaC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaCiegaAlbaC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PedirFechaEncargosPan", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedirFechaEncargosPan", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnificarClientesSDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnificarClientesSDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Demo_Jalsavelnda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Demo_Jalsavelnda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Reservas_Hosteleria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Reservas_Hosteleria", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EnPlus_HeredarColorDepar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnPlus_HeredarColorDepar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasos_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_ACuenta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_ACuenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineasDetalle_CajonAutom", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineasDetalle_CajonAutom", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Tecla_Base", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Tecla_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Tecla_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Tecla_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoAbrirCaja_SiFechaSiatemaDiferente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoAbrirCaja_SiFechaSiatemaDiferente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EmpleadosCierres", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmpleadosCierres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PreguntarEnviarEmail_AlCrearCliente_Pel", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreguntarEnviarEmail_AlCrearCliente_Pel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentosConComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentosConComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EnSeparacionDeMesas_Tpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnSeparacionDeMesas_Tpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EnDivisionDeMesas_Tpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnDivisionDeMesas_Tpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarReservas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarReservas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opciones_NumeracionInformes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opciones_NumeracionInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroReferenciaAnulaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroReferenciaAnulaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_NombreMaquinaAgente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_NombreMaquinaAgente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_IPAgenteRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IPAgenteRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_PuertoAgenteRemoto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_PuertoAgenteRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_IDBaseDatos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IDBaseDatos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_Activar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_Activar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_TokenAcceso", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_TokenAcceso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_IntervaloEnvio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IntervaloEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_IntervaloRecepcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IntervaloRecepcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_DescripcionBD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_DescripcionBD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumComandaWeblink", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumComandaWeblink", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlFiscalActivo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalActivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NuevaNumeracionInformes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevaNumeracionInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ABC_PlusDepartamentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ABC_PlusDepartamentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NuevaConfigInformes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevaConfigInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImporteMaximoFacturarComanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImporteMaximoFacturarComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoHacerFacturasGestion_SiFechaSistemaDiferente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoHacerFacturasGestion_SiFechaSistemaDiferente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoActualizacionAutomaticaDatosRed", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoActualizacionAutomaticaDatosRed", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoActualizacionDocumentosComu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoActualizacionDocumentosComu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlFiscalTipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalTipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF_EmisorPorDefecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_EmisorPorDefecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[ParamGenerales] ([Codigo], [Tipo_Precio_Desglose_Almacen], [Abc_Plus], [Plus_Dtos], [Plus_Empleados], [Departamento_Ventas], [Departamentos_Personal], [Departamentos_General], [Departamentos_Desglosado], [Plus_Venta], [Plus_Personal], [Plus_General], [Plus_Depar_Venta], [Plus_Depar_Personal], [Plus_Depar_General], [Plus_Desglosado], [Nombre_Impuesto_Largo], [Nombre_Impuesto_Corto], [Apuntes_Caja], [Tickets_Barra], [Tickets_Mesas], [Facturas_Albaranes], [Resumen_Total], [InfDepar_Ventas], [InfDepar_Personal], [InfDepar_General], [InfPlus_Venta], [InfPlus_Personal], [InfPlus_General], [InfPlus_Depar_Ventas], [InfPlus_Depar_Personal], [InfPlus_Depar_General], [Horas], [Detalle_Horas], [Articulos_Horas], [Seguimiento_Articulo], [Anulaciones], [Empleados], [Resumen_Diario], [Total_Ventas], [Arqueo_Caja], [Abonos], [Comisiones], [Comisiones_Plus], [Traspaso_Hotel], [Mesas], [Facturas_Pendientes], [Invitaciones], [Personal], [Propinas], [Invitaciones_Mesas], [Menus], [FastFood], [Tickedts_Agrupados], [Descuentos], [Resumen_Iva], [InfPlus_Empleados], [Plus_Descuentos], [Tickets_Empleados], [InfAbc_Plus], [Combinados], [Agrupacion_Plus], [Packs], [InfDepar_Desglosado], [InfPlus_Desglosados], [Dias_Semana], [Anulaciones_Mesas], [Caja_Por_Conceptos], [Albaranes], [Caja_Fra_Detallado], [Tiempo_Apertura_Mesas_Anterior], [Tiempo_Cierre_Mesas], [Impresora_Informes], [Impresora_Cajon], [Informes_Codigo_Desc], [Hora_Informes], [Impresora_CintaControl], [Usar_ParamGeneral_ParamTerminal], [Numero_Cocina], [Digitos_Numero_Cocina], [Agrupacion1], [Agrupacion2], [Agrupacion3], [Omitir_Unid_Act_Almacen], [Tipo_Control_Stock], [Act_Stock_Recibir_Comunicaciones], [Activar_Fidelizacion], [Facturas_Rectificativas], [Num_Comanda_SDO], [Tipo_Oferta_SDO], [Tipo_Precio_Oferta], [Dto_Oferta], [Aplicar_OfertaSDO_En_Tickets], [Usar_DirecTel_En_Comandas_SDO], [Al_Cerrar_Dia_Con_Turno], [Al_Cerrar_Dia_Sin_Turno], [Precio_Mitades_Fastfood], [Inicio_Cta_Clientes], [Digitos_Cta_Clientes], [Inicio_Cta_Proveedores], [Digitos_Cta_Proveedores], [Abonos_Documentos], [Activar_Trazabilidad], [Punto_Verde_En_Compras], [Punto_Verde_En_Ventas], [PrecioCosteBeneficio_PorArticulo_PorAlmacen], [PrecioCosteAlbaCompra_PorArticulo_PorAlmacen], [Num_Decimales_Precio_Venta], [Num_Decimales_Unidades_Venta], [Control_Numeracion_Vales], [SerieFacturacion_Por_Defecto], [SerieCompras_Por_Defecto], [Plu_Entregas_Cta_Encargos], [Activar_NumerosDeSerie], [Numero_Consumiciones], [Tipo_Impresion_Informes], [CierreCentralizado_ImpresionDINA4], [CierreCentralizado_ImpresoraInformes], [CierreCentralizado_HoraInformes], [CierreCentralizado_ListarInformesPor], [Entradas_RelacionesPublicas], [Consumiciones], [Suplementos], [Aperturas_Cajon], [Proporciones], [Margenes], [Doc_Empleado_Resumido], [Opc_Consumiciones], [Visualizar_Coste_EnVenta], [Visualizar_Beneficio_EnVenta], [Visualizar_Unidades_EnComprobacionStock], [Avisar_Salida_Handy], [Control_Acceso_Clientes], [Plus_Productos_Servicios], [Exportar_ComprobacionStock], [Detalle_PlusTyC], [Plus_Por_Salones], [Num_Plus_por_Salon], [Num_AperturasCajon_Detallado], [Num_DiasSemana], [TotalVentas], [IvaAbonos], [Activar_Idioma_Venta_Carta], [Descripcion_Idioma1], [Descripcion_Idioma2], [Descripcion_Idioma3], [Descripcion_Idioma4], [Idioma1_Activo], [Idioma2_Activo], [Idioma3_Activo], [Idioma4_Activo], [Ruta_Bandera_Idioma1], [Ruta_Bandera_Idioma2], [Ruta_Bandera_Idioma3], [Ruta_Bandera_Idioma4], [CajaTerminales], [InvitacionesMotivos], [Activar_Idiomas_EnDocumentos], [AvisarEnTpv_StockNegativo], [InvitacionesMotivosAgrupado], [Productos_Servicios_Empleados], [NoSumarImporteEnCaja_ValesRecibidos], [Departamentos_Empleados], [InfDepartamentos_Empleados], [DiferenciaPrecios], [Opcion_Buscador], [Comisiones_Repartidores], [Comisiones_Plus_Repartidores], [Activar_Demo_Vending], [MultiCajon], [NoVerderBonos_SinClienteAsignado], [EntradaCiegaAlbaC], [PedirFechaEncargosPan], [UnificarClientesSDO], [Activar_Demo_Jalsavelnda], [Diseno_Reservas_Hosteleria], [EnPlus_HeredarColorDepar], [Traspasos], [Traspasos_Mesas], [Descripcion_ACuenta], [LineasDetalle_CajonAutom], [Color_Tecla_Base], [Color_Tecla_Texto], [NoAbrirCaja_SiFechaSiatemaDiferente], [EmpleadosCierres], [PreguntarEnviarEmail_AlCrearCliente_Pel], [DocumentosConComprobante], [EnSeparacionDeMesas_Tpv], [EnDivisionDeMesas_Tpv], [ActivarReservas], [Opciones_NumeracionInformes], [NumeroReferenciaAnulaciones], [Sincronizacion_NombreMaquinaAgente], [Sincronizacion_IPAgenteRemoto], [Sincronizacion_PuertoAgenteRemoto], [Sincronizacion_IDBaseDatos], [Sincronizacion_Activar], [Sincronizacion_TokenAcceso], [Sincronizacion_IntervaloEnvio], [Sincronizacion_IntervaloRecepcion], [Sincronizacion_DescripcionBD], [NumComandaWeblink], [ControlFiscalActivo], [NuevaNumeracionInformes], [ABC_PlusDepartamentos], [NuevaConfigInformes], [ImporteMaximoFacturarComanda], [NoHacerFacturasGestion_SiFechaSistemaDiferente], [TipoActualizacionAutomaticaDatosRed], [TipoActualizacionDocumentosComu], [ControlFiscalTipo], [NIF_EmisorPorDefecto]) VALUES (@Codigo, @Tipo_Precio_Desglose_Almacen, @Abc_Plus, @Plus_Dtos, @Plus_Empleados, @Departamento_Ventas, @Departamentos_Personal, @Departamentos_General, @Departamentos_Desglosado, @Plus_Venta, @Plus_Personal, @Plus_General, @Plus_Depar_Venta, @Plus_Depar_Personal, @Plus_Depar_General, @Plus_Desglosado, @Nombre_Impuesto_Largo, @Nombre_Impuesto_Corto, @Apuntes_Caja, @Tickets_Barra, @Tickets_Mesas, @Facturas_Albaranes, @Resumen_Total, @InfDepar_Ventas, @InfDepar_Personal, @InfDepar_General, @InfPlus_Venta, @InfPlus_Personal, @InfPlus_General, @InfPlus_Depar_Ventas, @InfPlus_Depar_Personal, @InfPlus_Depar_General, @Horas, @Detalle_Horas, @Articulos_Horas, @Seguimiento_Articulo, @Anulaciones, @Empleados, @Resumen_Diario, @Total_Ventas, @Arqueo_Caja, @Abonos, @Comisiones, @Comisiones_Plus, @Traspaso_Hotel, @Mesas, @Facturas_Pendientes, @Invitaciones, @Personal, @Propinas, @Invitaciones_Mesas, @Menus, @FastFood, @Tickedts_Agrupados, @Descuentos, @Resumen_Iva, @InfPlus_Empleados, @Plus_Descuentos, @Tickets_Empleados, @InfAbc_Plus, @Combinados, @Agrupacion_Plus, @Packs, @InfDepar_Desglosado, @InfPlus_Desglosados, @Dias_Semana, @Anulaciones_Mesas, @Caja_Por_Conceptos, @Albaranes, @Caja_Fra_Detallado, @Tiempo_Apertura_Mesas_Anterior, @Tiempo_Cierre_Mesas, @Impresora_Informes, @Impresora_Cajon, @Informes_Codigo_Desc, @Hora_Informes, @Impresora_CintaControl, @Usar_ParamGeneral_ParamTerminal, @Numero_Cocina, @Digitos_Numero_Cocina, @Agrupacion1, @Agrupacion2, @Agrupacion3, @Omitir_Unid_Act_Almacen, @Tipo_Control_Stock, @Act_Stock_Recibir_Comunicaciones, @Activar_Fidelizacion, @Facturas_Rectificativas, @Num_Comanda_SDO, @Tipo_Oferta_SDO, @Tipo_Precio_Oferta, @Dto_Oferta, @Aplicar_OfertaSDO_En_Tickets, @Usar_DirecTel_En_Comandas_SDO, @Al_Cerrar_Dia_Con_Turno, @Al_Cerrar_Dia_Sin_Turno, @Precio_Mitades_Fastfood, @Inicio_Cta_Clientes, @Digitos_Cta_Clientes, @Inicio_Cta_Proveedores, @Digitos_Cta_Proveedores, @Abonos_Documentos, @Activar_Trazabilidad, @Punto_Verde_En_Compras, @Punto_Verde_En_Ventas, @PrecioCosteBeneficio_PorArticulo_PorAlmacen, @PrecioCosteAlbaCompra_PorArticulo_PorAlmacen, @Num_Decimales_Precio_Venta, @Num_Decimales_Unidades_Venta, @Control_Numeracion_Vales, @SerieFacturacion_Por_Defecto, @SerieCompras_Por_Defecto, @Plu_Entregas_Cta_Encargos, @Activar_NumerosDeSerie, @Numero_Consumiciones, @Tipo_Impresion_Informes, @CierreCentralizado_ImpresionDINA4, @CierreCentralizado_ImpresoraInformes, @CierreCentralizado_HoraInformes, @CierreCentralizado_ListarInformesPor, @Entradas_RelacionesPublicas, @Consumiciones, @Suplementos, @Aperturas_Cajon, @Proporciones, @Margenes, @Doc_Empleado_Resumido, @Opc_Consumiciones, @Visualizar_Coste_EnVenta, @Visualizar_Beneficio_EnVenta, @Visualizar_Unidades_EnComprobacionStock, @Avisar_Salida_Handy, @Control_Acceso_Clientes, @Plus_Productos_Servicios, @Exportar_ComprobacionStock, @Detalle_PlusTyC, @Plus_Por_Salones, @Num_Plus_por_Salon, @Num_AperturasCajon_Detallado, @Num_DiasSemana, @TotalVentas, @IvaAbonos, @Activar_Idioma_Venta_Carta, @Descripcion_Idioma1, @Descripcion_Idioma2, @Descripcion_Idioma3, @Descripcion_Idioma4, @Idioma1_Activo, @Idioma2_Activo, @Idioma3_Activo, @Idioma4_Activo, @Ruta_Bandera_Idioma1, @Ruta_Bandera_Idioma2, @Ruta_Bandera_Idioma3, @Ruta_Bandera_Idioma4, @CajaTerminales, @InvitacionesMotivos, @Activar_Idiomas_EnDocumentos, @AvisarEnTpv_StockNegativo, @InvitacionesMotivosAgrupado, @Productos_Servicios_Empleados, @NoSumarImporteEnCaja_ValesRecibidos, @Departamentos_Empleados, @InfDepartamentos_Empleados, @DiferenciaPrecios, @Opcion_Buscador, @Comisiones_Repartidores, @Comisiones_Plus_Repartidores, @Activar_Demo_Vending, @MultiCajon, @NoVerderBonos_SinClienteAsignado, @EntradaCiegaAlbaC, @PedirFechaEncargosPan, @UnificarClientesSDO, @Activar_Demo_Jalsavelnda, @Diseno_Reservas_Hosteleria, @EnPlus_HeredarColorDepar, @Traspasos, @Traspasos_Mesas, @Descripcion_ACuenta, @LineasDetalle_CajonAutom, @Color_Tecla_Base, @Color_Tecla_Texto, @NoAbrirCaja_SiFechaSiatemaDiferente, @EmpleadosCierres, @PreguntarEnviarEmail_AlCrearCliente_Pel, @DocumentosConComprobante, @EnSeparacionDeMesas_Tpv, @EnDivisionDeMesas_Tpv, @ActivarReservas, @Opciones_NumeracionInformes, @NumeroReferenciaAnulaciones, @Sincronizacion_NombreMaquinaAgente, @Sincronizacion_IPAgenteRemoto, @Sincronizacion_PuertoAgenteRemoto, @Sincronizacion_IDBaseDatos, @Sincronizacion_Activar, @Sincronizacion_TokenAcceso, @Sincronizacion_IntervaloEnvio, @Sincronizacion_IntervaloRecepcion, @Sincronizacion_DescripcionBD, @NumComandaWeblink, @ControlFiscalActivo, @NuevaNumeracionInformes, @ABC_PlusDepartamentos, @NuevaConfigInformes, @ImporteMaximoFacturarComanda, @NoHacerFacturasGestion_SiFechaSistemaDiferente, @TipoActualizacionAutomaticaDatosRed, @TipoActualizacionDocumentosComu, @ControlFiscalTipo, @NIF_EmisorPorDefecto)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Desglose_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Desglose_Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Abc_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abc_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Dtos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Dtos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Desglosado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Depar_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Depar_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Depar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Depar_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Depar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Depar_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Desglosado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Impuesto_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Impuesto_Largo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Impuesto_Corto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Impuesto_Corto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apuntes_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apuntes_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tickets_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tickets_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Facturas_Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Albaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Resumen_Total", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfDepar_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfDepar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfDepar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Depar_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Depar_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Depar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Depar_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Depar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Depar_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Detalle_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_Horas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulos_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Horas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Seguimiento_Articulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Seguimiento_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anulaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Resumen_Diario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Diario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Arqueo_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arqueo_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Abonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisiones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisiones_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspaso_Hotel", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspaso_Hotel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Facturas_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Pendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Invitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Propinas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Propinas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Invitaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Menus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Menus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FastFood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tickedts_Agrupados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickedts_Agrupados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descuentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Resumen_Iva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Descuentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Descuentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tickets_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfAbc_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfAbc_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Combinados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Combinados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agrupacion_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Packs", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Packs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfDepar_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_Desglosado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Desglosados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Desglosados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Semana", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Semana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anulaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caja_Por_Conceptos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Por_Conceptos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caja_Fra_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Fra_Detallado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiempo_Apertura_Mesas_Anterior", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Apertura_Mesas_Anterior", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiempo_Cierre_Mesas", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Cierre_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Cajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Cajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Informes_Codigo_Desc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Codigo_Desc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_CintaControl", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_CintaControl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usar_ParamGeneral_ParamTerminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_ParamGeneral_ParamTerminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digitos_Numero_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Digitos_Numero_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agrupacion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agrupacion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agrupacion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Omitir_Unid_Act_Almacen", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Omitir_Unid_Act_Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Control_Stock", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Control_Stock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Act_Stock_Recibir_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Act_Stock_Recibir_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Fidelizacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Fidelizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Facturas_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Rectificativas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Comanda_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Comanda_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Oferta_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Oferta_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aplicar_OfertaSDO_En_Tickets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_OfertaSDO_En_Tickets", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usar_DirecTel_En_Comandas_SDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_DirecTel_En_Comandas_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Al_Cerrar_Dia_Con_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Al_Cerrar_Dia_Con_Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Al_Cerrar_Dia_Sin_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Al_Cerrar_Dia_Sin_Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Mitades_Fastfood", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Mitades_Fastfood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inicio_Cta_Clientes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_Clientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digitos_Cta_Clientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Digitos_Cta_Clientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inicio_Cta_Proveedores", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_Proveedores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digitos_Cta_Proveedores", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Digitos_Cta_Proveedores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Abonos_Documentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos_Documentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Punto_Verde_En_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_En_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Punto_Verde_En_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_En_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioCosteBeneficio_PorArticulo_PorAlmacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteBeneficio_PorArticulo_PorAlmacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioCosteAlbaCompra_PorArticulo_PorAlmacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteAlbaCompra_PorArticulo_PorAlmacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Decimales_Precio_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Decimales_Precio_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Decimales_Unidades_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Decimales_Unidades_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Numeracion_Vales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Numeracion_Vales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieFacturacion_Por_Defecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieFacturacion_Por_Defecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieCompras_Por_Defecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieCompras_Por_Defecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plu_Entregas_Cta_Encargos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plu_Entregas_Cta_Encargos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_NumerosDeSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_NumerosDeSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Consumiciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Impresion_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Impresion_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CierreCentralizado_ImpresionDINA4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_ImpresionDINA4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CierreCentralizado_ImpresoraInformes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_ImpresoraInformes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CierreCentralizado_HoraInformes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_HoraInformes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CierreCentralizado_ListarInformesPor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_ListarInformesPor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entradas_RelacionesPublicas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entradas_RelacionesPublicas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplementos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aperturas_Cajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aperturas_Cajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Proporciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proporciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Margenes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Margenes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Doc_Empleado_Resumido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Doc_Empleado_Resumido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Consumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visualizar_Coste_EnVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Coste_EnVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visualizar_Beneficio_EnVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Beneficio_EnVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visualizar_Unidades_EnComprobacionStock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Unidades_EnComprobacionStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Avisar_Salida_Handy", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Salida_Handy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Acceso_Clientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Acceso_Clientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Productos_Servicios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Productos_Servicios", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Exportar_ComprobacionStock", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Exportar_ComprobacionStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Detalle_PlusTyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_PlusTyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Por_Salones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Por_Salones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Plus_por_Salon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Plus_por_Salon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_AperturasCajon_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_AperturasCajon_Detallado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_DiasSemana", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_DiasSemana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IvaAbonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IvaAbonos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Idioma_Venta_Carta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Idioma_Venta_Carta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Idioma1_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma1_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Idioma2_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma2_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Idioma3_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma3_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Idioma4_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma4_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Bandera_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Bandera_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Bandera_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Bandera_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CajaTerminales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CajaTerminales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvitacionesMotivos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Idiomas_EnDocumentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Idiomas_EnDocumentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisarEnTpv_StockNegativo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarEnTpv_StockNegativo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvitacionesMotivosAgrupado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivosAgrupado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Productos_Servicios_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Productos_Servicios_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoSumarImporteEnCaja_ValesRecibidos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoSumarImporteEnCaja_ValesRecibidos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfDepartamentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepartamentos_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiferenciaPrecios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiferenciaPrecios", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_Buscador", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_Buscador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisiones_Repartidores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Repartidores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisiones_Plus_Repartidores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Plus_Repartidores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Demo_Vending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Demo_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MultiCajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MultiCajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoVerderBonos_SinClienteAsignado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoVerderBonos_SinClienteAsignado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EntradaCiegaAlbaC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaCiegaAlbaC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedirFechaEncargosPan", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedirFechaEncargosPan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnificarClientesSDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnificarClientesSDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Demo_Jalsavelnda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Demo_Jalsavelnda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Reservas_Hosteleria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Reservas_Hosteleria", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnPlus_HeredarColorDepar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnPlus_HeredarColorDepar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspasos_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_ACuenta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_ACuenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineasDetalle_CajonAutom", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineasDetalle_CajonAutom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Tecla_Base", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Tecla_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Tecla_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Tecla_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoAbrirCaja_SiFechaSiatemaDiferente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoAbrirCaja_SiFechaSiatemaDiferente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmpleadosCierres", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmpleadosCierres", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreguntarEnviarEmail_AlCrearCliente_Pel", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreguntarEnviarEmail_AlCrearCliente_Pel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentosConComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentosConComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnSeparacionDeMesas_Tpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnSeparacionDeMesas_Tpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnDivisionDeMesas_Tpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnDivisionDeMesas_Tpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarReservas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarReservas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opciones_NumeracionInformes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opciones_NumeracionInformes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroReferenciaAnulaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroReferenciaAnulaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_NombreMaquinaAgente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_NombreMaquinaAgente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_IPAgenteRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IPAgenteRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_PuertoAgenteRemoto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_PuertoAgenteRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_IDBaseDatos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IDBaseDatos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_Activar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_Activar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_TokenAcceso", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_TokenAcceso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_IntervaloEnvio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IntervaloEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_IntervaloRecepcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IntervaloRecepcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_DescripcionBD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_DescripcionBD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumComandaWeblink", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumComandaWeblink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlFiscalActivo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalActivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NuevaNumeracionInformes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevaNumeracionInformes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ABC_PlusDepartamentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ABC_PlusDepartamentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NuevaConfigInformes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevaConfigInformes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImporteMaximoFacturarComanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImporteMaximoFacturarComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoHacerFacturasGestion_SiFechaSistemaDiferente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoHacerFacturasGestion_SiFechaSistemaDiferente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoActualizacionAutomaticaDatosRed", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoActualizacionAutomaticaDatosRed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoActualizacionDocumentosComu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoActualizacionDocumentosComu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlFiscalTipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalTipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF_EmisorPorDefecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_EmisorPorDefecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[ParamGenerales] SET [Codigo] = @Codigo, [Tipo_Precio_Desglose_Almacen] = @Tipo_Precio_Desglose_Almacen, [Abc_Plus] = @Abc_Plus, [Plus_Dtos] = @Plus_Dtos, [Plus_Empleados] = @Plus_Empleados, [Departamento_Ventas] = @Departamento_Ventas, [Departamentos_Personal] = @Departamentos_Personal, [Departamentos_General] = @Departamentos_General, [Departamentos_Desglosado] = @Departamentos_Desglosado, [Plus_Venta] = @Plus_Venta, [Plus_Personal] = @Plus_Personal, [Plus_General] = @Plus_General, [Plus_Depar_Venta] = @Plus_Depar_Venta, [Plus_Depar_Personal] = @Plus_Depar_Personal, [Plus_Depar_General] = @Plus_Depar_General, [Plus_Desglosado] = @Plus_Desglosado, [Nombre_Impuesto_Largo] = @Nombre_Impuesto_Largo, [Nombre_Impuesto_Corto] = @Nombre_Impuesto_Corto, [Apuntes_Caja] = @Apuntes_Caja, [Tickets_Barra] = @Tickets_Barra, [Tickets_Mesas] = @Tickets_Mesas, [Facturas_Albaranes] = @Facturas_Albaranes, [Resumen_Total] = @Resumen_Total, [InfDepar_Ventas] = @InfDepar_Ventas, [InfDepar_Personal] = @InfDepar_Personal, [InfDepar_General] = @InfDepar_General, [InfPlus_Venta] = @InfPlus_Venta, [InfPlus_Personal] = @InfPlus_Personal, [InfPlus_General] = @InfPlus_General, [InfPlus_Depar_Ventas] = @InfPlus_Depar_Ventas, [InfPlus_Depar_Personal] = @InfPlus_Depar_Personal, [InfPlus_Depar_General] = @InfPlus_Depar_General, [Horas] = @Horas, [Detalle_Horas] = @Detalle_Horas, [Articulos_Horas] = @Articulos_Horas, [Seguimiento_Articulo] = @Seguimiento_Articulo, [Anulaciones] = @Anulaciones, [Empleados] = @Empleados, [Resumen_Diario] = @Resumen_Diario, [Total_Ventas] = @Total_Ventas, [Arqueo_Caja] = @Arqueo_Caja, [Abonos] = @Abonos, [Comisiones] = @Comisiones, [Comisiones_Plus] = @Comisiones_Plus, [Traspaso_Hotel] = @Traspaso_Hotel, [Mesas] = @Mesas, [Facturas_Pendientes] = @Facturas_Pendientes, [Invitaciones] = @Invitaciones, [Personal] = @Personal, [Propinas] = @Propinas, [Invitaciones_Mesas] = @Invitaciones_Mesas, [Menus] = @Menus, [FastFood] = @FastFood, [Tickedts_Agrupados] = @Tickedts_Agrupados, [Descuentos] = @Descuentos, [Resumen_Iva] = @Resumen_Iva, [InfPlus_Empleados] = @InfPlus_Empleados, [Plus_Descuentos] = @Plus_Descuentos, [Tickets_Empleados] = @Tickets_Empleados, [InfAbc_Plus] = @InfAbc_Plus, [Combinados] = @Combinados, [Agrupacion_Plus] = @Agrupacion_Plus, [Packs] = @Packs, [InfDepar_Desglosado] = @InfDepar_Desglosado, [InfPlus_Desglosados] = @InfPlus_Desglosados, [Dias_Semana] = @Dias_Semana, [Anulaciones_Mesas] = @Anulaciones_Mesas, [Caja_Por_Conceptos] = @Caja_Por_Conceptos, [Albaranes] = @Albaranes, [Caja_Fra_Detallado] = @Caja_Fra_Detallado, [Tiempo_Apertura_Mesas_Anterior] = @Tiempo_Apertura_Mesas_Anterior, [Tiempo_Cierre_Mesas] = @Tiempo_Cierre_Mesas, [Impresora_Informes] = @Impresora_Informes, [Impresora_Cajon] = @Impresora_Cajon, [Informes_Codigo_Desc] = @Informes_Codigo_Desc, [Hora_Informes] = @Hora_Informes, [Impresora_CintaControl] = @Impresora_CintaControl, [Usar_ParamGeneral_ParamTerminal] = @Usar_ParamGeneral_ParamTerminal, [Numero_Cocina] = @Numero_Cocina, [Digitos_Numero_Cocina] = @Digitos_Numero_Cocina, [Agrupacion1] = @Agrupacion1, [Agrupacion2] = @Agrupacion2, [Agrupacion3] = @Agrupacion3, [Omitir_Unid_Act_Almacen] = @Omitir_Unid_Act_Almacen, [Tipo_Control_Stock] = @Tipo_Control_Stock, [Act_Stock_Recibir_Comunicaciones] = @Act_Stock_Recibir_Comunicaciones, [Activar_Fidelizacion] = @Activar_Fidelizacion, [Facturas_Rectificativas] = @Facturas_Rectificativas, [Num_Comanda_SDO] = @Num_Comanda_SDO, [Tipo_Oferta_SDO] = @Tipo_Oferta_SDO, [Tipo_Precio_Oferta] = @Tipo_Precio_Oferta, [Dto_Oferta] = @Dto_Oferta, [Aplicar_OfertaSDO_En_Tickets] = @Aplicar_OfertaSDO_En_Tickets, [Usar_DirecTel_En_Comandas_SDO] = @Usar_DirecTel_En_Comandas_SDO, [Al_Cerrar_Dia_Con_Turno] = @Al_Cerrar_Dia_Con_Turno, [Al_Cerrar_Dia_Sin_Turno] = @Al_Cerrar_Dia_Sin_Turno, [Precio_Mitades_Fastfood] = @Precio_Mitades_Fastfood, [Inicio_Cta_Clientes] = @Inicio_Cta_Clientes, [Digitos_Cta_Clientes] = @Digitos_Cta_Clientes, [Inicio_Cta_Proveedores] = @Inicio_Cta_Proveedores, [Digitos_Cta_Proveedores] = @Digitos_Cta_Proveedores, [Abonos_Documentos] = @Abonos_Documentos, [Activar_Trazabilidad] = @Activar_Trazabilidad, [Punto_Verde_En_Compras] = @Punto_Verde_En_Compras, [Punto_Verde_En_Ventas] = @Punto_Verde_En_Ventas, [PrecioCosteBeneficio_PorArticulo_PorAlmacen] = @PrecioCosteBeneficio_PorArticulo_PorAlmacen, [PrecioCosteAlbaCompra_PorArticulo_PorAlmacen] = @PrecioCosteAlbaCompra_PorArticulo_PorAlmacen, [Num_Decimales_Precio_Venta] = @Num_Decimales_Precio_Venta, [Num_Decimales_Unidades_Venta] = @Num_Decimales_Unidades_Venta, [Control_Numeracion_Vales] = @Control_Numeracion_Vales, [SerieFacturacion_Por_Defecto] = @SerieFacturacion_Por_Defecto, [SerieCompras_Por_Defecto] = @SerieCompras_Por_Defecto, [Plu_Entregas_Cta_Encargos] = @Plu_Entregas_Cta_Encargos, [Activar_NumerosDeSerie] = @Activar_NumerosDeSerie, [Numero_Consumiciones] = @Numero_Consumiciones, [Tipo_Impresion_Informes] = @Tipo_Impresion_Informes, [CierreCentralizado_ImpresionDINA4] = @CierreCentralizado_ImpresionDINA4, [CierreCentralizado_ImpresoraInformes] = @CierreCentralizado_ImpresoraInformes, [CierreCentralizado_HoraInformes] = @CierreCentralizado_HoraInformes, [CierreCentralizado_ListarInformesPor] = @CierreCentralizado_ListarInformesPor, [Entradas_RelacionesPublicas] = @Entradas_RelacionesPublicas, [Consumiciones] = @Consumiciones, [Suplementos] = @Suplementos, [Aperturas_Cajon] = @Aperturas_Cajon, [Proporciones] = @Proporciones, [Margenes] = @Margenes, [Doc_Empleado_Resumido] = @Doc_Empleado_Resumido, [Opc_Consumiciones] = @Opc_Consumiciones, [Visualizar_Coste_EnVenta] = @Visualizar_Coste_EnVenta, [Visualizar_Beneficio_EnVenta] = @Visualizar_Beneficio_EnVenta, [Visualizar_Unidades_EnComprobacionStock] = @Visualizar_Unidades_EnComprobacionStock, [Avisar_Salida_Handy] = @Avisar_Salida_Handy, [Control_Acceso_Clientes] = @Control_Acceso_Clientes, [Plus_Productos_Servicios] = @Plus_Productos_Servicios, [Exportar_ComprobacionStock] = @Exportar_ComprobacionStock, [Detalle_PlusTyC] = @Detalle_PlusTyC, [Plus_Por_Salones] = @Plus_Por_Salones, [Num_Plus_por_Salon] = @Num_Plus_por_Salon, [Num_AperturasCajon_Detallado] = @Num_AperturasCajon_Detallado, [Num_DiasSemana] = @Num_DiasSemana, [TotalVentas] = @TotalVentas, [IvaAbonos] = @IvaAbonos, [Activar_Idioma_Venta_Carta] = @Activar_Idioma_Venta_Carta, [Descripcion_Idioma1] = @Descripcion_Idioma1, [Descripcion_Idioma2] = @Descripcion_Idioma2, [Descripcion_Idioma3] = @Descripcion_Idioma3, [Descripcion_Idioma4] = @Descripcion_Idioma4, [Idioma1_Activo] = @Idioma1_Activo, [Idioma2_Activo] = @Idioma2_Activo, [Idioma3_Activo] = @Idioma3_Activo, [Idioma4_Activo] = @Idioma4_Activo, [Ruta_Bandera_Idioma1] = @Ruta_Bandera_Idioma1, [Ruta_Bandera_Idioma2] = @Ruta_Bandera_Idioma2, [Ruta_Bandera_Idioma3] = @Ruta_Bandera_Idioma3, [Ruta_Bandera_Idioma4] = @Ruta_Bandera_Idioma4, [CajaTerminales] = @CajaTerminales, [InvitacionesMotivos] = @InvitacionesMotivos, [Activar_Idiomas_EnDocumentos] = @Activar_Idiomas_EnDocumentos, [AvisarEnTpv_StockNegativo] = @AvisarEnTpv_StockNegativo, [InvitacionesMotivosAgrupado] = @InvitacionesMotivosAgrupado, [Productos_Servicios_Empleados] = @Productos_Servicios_Empleados, [NoSumarImporteEnCaja_ValesRecibidos] = @NoSumarImporteEnCaja_ValesRecibidos, [Departamentos_Empleados] = @Departamentos_Empleados, [InfDepartamentos_Empleados] = @InfDepartamentos_Empleados, [DiferenciaPrecios] = @DiferenciaPrecios, [Opcion_Buscador] = @Opcion_Buscador, [Comisiones_Repartidores] = @Comisiones_Repartidores, [Comisiones_Plus_Repartidores] = @Comisiones_Plus_Repartidores, [Activar_Demo_Vending] = @Activar_Demo_Vending, [MultiCajon] = @MultiCajon, [NoVerderBonos_SinClienteAsignado] = @NoVerderBonos_SinClienteAsignado, [EntradaCiegaAlbaC] = @EntradaCiegaAlbaC, [PedirFechaEncargosPan] = @PedirFechaEncargosPan, [UnificarClientesSDO] = @UnificarClientesSDO, [Activar_Demo_Jalsavelnda] = @Activar_Demo_Jalsavelnda, [Diseno_Reservas_Hosteleria] = @Diseno_Reservas_Hosteleria, [EnPlus_HeredarColorDepar] = @EnPlus_HeredarColorDepar, [Traspasos] = @Traspasos, [Traspasos_Mesas] = @Traspasos_Mesas, [Descripcion_ACuenta] = @Descripcion_ACuenta, [LineasDetalle_CajonAutom] = @LineasDetalle_CajonAutom, [Color_Tecla_Base] = @Color_Tecla_Base, [Color_Tecla_Texto] = @Color_Tecla_Texto, [NoAbrirCaja_SiFechaSiatemaDiferente] = @NoAbrirCaja_SiFechaSiatemaDiferente, [EmpleadosCierres] = @EmpleadosCierres, [PreguntarEnviarEmail_AlCrearCliente_Pel] = @PreguntarEnviarEmail_AlCrearCliente_Pel, [DocumentosConComprobante] = @DocumentosConComprobante, [EnSeparacionDeMesas_Tpv] = @EnSeparacionDeMesas_Tpv, [EnDivisionDeMesas_Tpv] = @EnDivisionDeMesas_Tpv, [ActivarReservas] = @ActivarReservas, [Opciones_NumeracionInformes] = @Opciones_NumeracionInformes, [NumeroReferenciaAnulaciones] = @NumeroReferenciaAnulaciones, [Sincronizacion_NombreMaquinaAgente] = @Sincronizacion_NombreMaquinaAgente, [Sincronizacion_IPAgenteRemoto] = @Sincronizacion_IPAgenteRemoto, [Sincronizacion_PuertoAgenteRemoto] = @Sincronizacion_PuertoAgenteRemoto, [Sincronizacion_IDBaseDatos] = @Sincronizacion_IDBaseDatos, [Sincronizacion_Activar] = @Sincronizacion_Activar, [Sincronizacion_TokenAcceso] = @Sincronizacion_TokenAcceso, [Sincronizacion_IntervaloEnvio] = @Sincronizacion_IntervaloEnvio, [Sincronizacion_IntervaloRecepcion] = @Sincronizacion_IntervaloRecepcion, [Sincronizacion_DescripcionBD] = @Sincronizacion_DescripcionBD, [NumComandaWeblink] = @NumComandaWeblink, [ControlFiscalActivo] = @ControlFiscalActivo, [NuevaNumeracionInformes] = @NuevaNumeracionInformes, [ABC_PlusDepartamentos] = @ABC_PlusDepartamentos, [NuevaConfigInformes] = @NuevaConfigInformes, [ImporteMaximoFacturarComanda] = @ImporteMaximoFacturarComanda, [NoHacerFacturasGestion_SiFechaSistemaDiferente] = @NoHacerFacturasGestion_SiFechaSistemaDiferente, [TipoActualizacionAutomaticaDatosRed] = @TipoActualizacionAutomaticaDatosRed, [TipoActualizacionDocumentosComu] = @TipoActualizacionDocumentosComu, [ControlFiscalTipo] = @ControlFiscalTipo, [NIF_EmisorPorDefecto] = @NIF_EmisorPorDefecto WHERE (([Codigo] = @Original_Codigo) AND ([Tipo_Precio_Desglose_Almacen] = @Original_Tipo_Precio_Desglose_Almacen) AND ([Abc_Plus] = @Original_Abc_Plus) AND ([Plus_Dtos] = @Original_Plus_Dtos) AND ([Plus_Empleados] = @Original_Plus_Empleados) AND ([Departamento_Ventas] = @Original_Departamento_Ventas) AND ([Departamentos_Personal] = @Original_Departamentos_Personal) AND ([Departamentos_General] = @Original_Departamentos_General) AND ([Departamentos_Desglosado] = @Original_Departamentos_Desglosado) AND ([Plus_Venta] = @Original_Plus_Venta) AND ([Plus_Personal] = @Original_Plus_Personal) AND ([Plus_General] = @Original_Plus_General) AND ([Plus_Depar_Venta] = @Original_Plus_Depar_Venta) AND ([Plus_Depar_Personal] = @Original_Plus_Depar_Personal) AND ([Plus_Depar_General] = @Original_Plus_Depar_General) AND ([Plus_Desglosado] = @Original_Plus_Desglosado) AND ([Nombre_Impuesto_Largo] = @Original_Nombre_Impuesto_Largo) AND ([Nombre_Impuesto_Corto] = @Original_Nombre_Impuesto_Corto) AND ([Apuntes_Caja] = @Original_Apuntes_Caja) AND ([Tickets_Barra] = @Original_Tickets_Barra) AND ([Tickets_Mesas] = @Original_Tickets_Mesas) AND ([Facturas_Albaranes] = @Original_Facturas_Albaranes) AND ([Resumen_Total] = @Original_Resumen_Total) AND ([InfDepar_Ventas] = @Original_InfDepar_Ventas) AND ([InfDepar_Personal] = @Original_InfDepar_Personal) AND ([InfDepar_General] = @Original_InfDepar_General) AND ([InfPlus_Venta] = @Original_InfPlus_Venta) AND ([InfPlus_Personal] = @Original_InfPlus_Personal) AND ([InfPlus_General] = @Original_InfPlus_General) AND ([InfPlus_Depar_Ventas] = @Original_InfPlus_Depar_Ventas) AND ([InfPlus_Depar_Personal] = @Original_InfPlus_Depar_Personal) AND ([InfPlus_Depar_General] = @Original_InfPlus_Depar_General) AND ([Horas] = @Original_Horas) AND ([Detalle_Horas] = @Original_Detalle_Horas) AND ([Articulos_Horas] = @Original_Articulos_Horas) AND ([Seguimiento_Articulo] = @Original_Seguimiento_Articulo) AND ([Anulaciones] = @Original_Anulaciones) AND ([Empleados] = @Original_Empleados) AND ([Resumen_Diario] = @Original_Resumen_Diario) AND ([Total_Ventas] = @Original_Total_Ventas) AND ([Arqueo_Caja] = @Original_Arqueo_Caja) AND ([Abonos] = @Original_Abonos) AND ([Comisiones] = @Original_Comisiones) AND ([Comisiones_Plus] = @Original_Comisiones_Plus) AND ([Traspaso_Hotel] = @Original_Traspaso_Hotel) AND ([Mesas] = @Original_Mesas) AND ([Facturas_Pendientes] = @Original_Facturas_Pendientes) AND ([Invitaciones] = @Original_Invitaciones) AND ([Personal] = @Original_Personal) AND ([Propinas] = @Original_Propinas) AND ([Invitaciones_Mesas] = @Original_Invitaciones_Mesas) AND ([Menus] = @Original_Menus) AND ([FastFood] = @Original_FastFood) AND ([Tickedts_Agrupados] = @Original_Tickedts_Agrupados) AND ([Descuentos] = @Original_Descuentos) AND ([Resumen_Iva] = @Original_Resumen_Iva) AND ([InfPlus_Empleados] = @Original_InfPlus_Empleados) AND ([Plus_Descuentos] = @Original_Plus_Descuentos) AND ([Tickets_Empleados] = @Original_Tickets_Empleados) AND ([InfAbc_Plus] = @Original_InfAbc_Plus) AND ([Combinados] = @Original_Combinados) AND ([Agrupacion_Plus] = @Original_Agrupacion_Plus) AND ([Packs] = @Original_Packs) AND ([InfDepar_Desglosado] = @Original_InfDepar_Desglosado) AND ([InfPlus_Desglosados] = @Original_InfPlus_Desglosados) AND ([Dias_Semana] = @Original_Dias_Semana) AND ([Anulaciones_Mesas] = @Original_Anulaciones_Mesas) AND ([Caja_Por_Conceptos] = @Original_Caja_Por_Conceptos) AND ([Albaranes] = @Original_Albaranes) AND ([Caja_Fra_Detallado] = @Original_Caja_Fra_Detallado) AND ([Tiempo_Apertura_Mesas_Anterior] = @Original_Tiempo_Apertura_Mesas_Anterior) AND ([Tiempo_Cierre_Mesas] = @Original_Tiempo_Cierre_Mesas) AND ([Impresora_Informes] = @Original_Impresora_Informes) AND ([Impresora_Cajon] = @Original_Impresora_Cajon) AND ([Informes_Codigo_Desc] = @Original_Informes_Codigo_Desc) AND ([Hora_Informes] = @Original_Hora_Informes) AND ([Impresora_CintaControl] = @Original_Impresora_CintaControl) AND ([Usar_ParamGeneral_ParamTerminal] = @Original_Usar_ParamGeneral_ParamTerminal) AND ([Numero_Cocina] = @Original_Numero_Cocina) AND ([Digitos_Numero_Cocina] = @Original_Digitos_Numero_Cocina) AND ([Agrupacion1] = @Original_Agrupacion1) AND ([Agrupacion2] = @Original_Agrupacion2) AND ([Agrupacion3] = @Original_Agrupacion3) AND ([Omitir_Unid_Act_Almacen] = @Original_Omitir_Unid_Act_Almacen) AND ([Tipo_Control_Stock] = @Original_Tipo_Control_Stock) AND ([Act_Stock_Recibir_Comunicaciones] = @Original_Act_Stock_Recibir_Comunicaciones) AND ([Activar_Fidelizacion] = @Original_Activar_Fidelizacion) AND ([Facturas_Rectificativas] = @Original_Facturas_Rectificativas) AND ([Num_Comanda_SDO] = @Original_Num_Comanda_SDO) AND ([Tipo_Oferta_SDO] = @Original_Tipo_Oferta_SDO) AND ([Tipo_Precio_Oferta] = @Original_Tipo_Precio_Oferta) AND ([Dto_Oferta] = @Original_Dto_Oferta) AND ([Aplicar_OfertaSDO_En_Tickets] = @Original_Aplicar_OfertaSDO_En_Tickets) AND ([Usar_DirecTel_En_Comandas_SDO] = @Original_Usar_DirecTel_En_Comandas_SDO) AND ([Al_Cerrar_Dia_Con_Turno] = @Original_Al_Cerrar_Dia_Con_Turno) AND ([Al_Cerrar_Dia_Sin_Turno] = @Original_Al_Cerrar_Dia_Sin_Turno) AND ([Precio_Mitades_Fastfood] = @Original_Precio_Mitades_Fastfood) AND ([Inicio_Cta_Clientes] = @Original_Inicio_Cta_Clientes) AND ([Digitos_Cta_Clientes] = @Original_Digitos_Cta_Clientes) AND ([Inicio_Cta_Proveedores] = @Original_Inicio_Cta_Proveedores) AND ([Digitos_Cta_Proveedores] = @Original_Digitos_Cta_Proveedores) AND ([Abonos_Documentos] = @Original_Abonos_Documentos) AND ([Activar_Trazabilidad] = @Original_Activar_Trazabilidad) AND ([Punto_Verde_En_Compras] = @Original_Punto_Verde_En_Compras) AND ([Punto_Verde_En_Ventas] = @Original_Punto_Verde_En_Ventas) AND ([PrecioCosteBeneficio_PorArticulo_PorAlmacen] = @Original_PrecioCosteBeneficio_PorArticulo_PorAlmacen) AND ([PrecioCosteAlbaCompra_PorArticulo_PorAlmacen] = @Original_PrecioCosteAlbaCompra_PorArticulo_PorAlmacen) AND ([Num_Decimales_Precio_Venta] = @Original_Num_Decimales_Precio_Venta) AND ([Num_Decimales_Unidades_Venta] = @Original_Num_Decimales_Unidades_Venta) AND ([Control_Numeracion_Vales] = @Original_Control_Numeracion_Vales) AND ([SerieFacturacion_Por_Defecto] = @Original_SerieFacturacion_Por_Defecto) AND ([SerieCompras_Por_Defecto] = @Original_SerieCompras_Por_Defecto) AND ([Plu_Entregas_Cta_Encargos] = @Original_Plu_Entregas_Cta_Encargos) AND ([Activar_NumerosDeSerie] = @Original_Activar_NumerosDeSerie) AND ([Numero_Consumiciones] = @Original_Numero_Consumiciones) AND ([Tipo_Impresion_Informes] = @Original_Tipo_Impresion_Informes) AND ([CierreCentralizado_ImpresionDINA4] = @Original_CierreCentralizado_ImpresionDINA4) AND ([CierreCentralizado_ImpresoraInformes] = @Original_CierreCentralizado_ImpresoraInformes) AND ([CierreCentralizado_HoraInformes] = @Original_CierreCentralizado_HoraInformes) AND ([CierreCentralizado_ListarInformesPor] = @Original_CierreCentralizado_ListarInformesPor) AND ([Entradas_RelacionesPublicas] = @Original_Entradas_RelacionesPublicas) AND ([Consumiciones] = @Original_Consumiciones) AND ([Suplementos] = @Original_Suplementos) AND ([Aperturas_Cajon] = @Original_Aperturas_Cajon) AND ([Proporciones] = @Original_Proporciones) AND ([Margenes] = @Original_Margenes) AND ([Doc_Empleado_Resumido] = @Original_Doc_Empleado_Resumido) AND ([Opc_Consumiciones] = @Original_Opc_Consumiciones) AND ([Visualizar_Coste_EnVenta] = @Original_Visualizar_Coste_EnVenta) AND ([Visualizar_Beneficio_EnVenta] = @Original_Visualizar_Beneficio_EnVenta) AND ([Visualizar_Unidades_EnComprobacionStock] = @Original_Visualizar_Unidades_EnComprobacionStock) AND ([Avisar_Salida_Handy] = @Original_Avisar_Salida_Handy) AND ([Control_Acceso_Clientes] = @Original_Control_Acceso_Clientes) AND ([Plus_Productos_Servicios] = @Original_Plus_Productos_Servicios) AND ([Exportar_ComprobacionStock] = @Original_Exportar_ComprobacionStock) AND ([Detalle_PlusTyC] = @Original_Detalle_PlusTyC) AND ([Plus_Por_Salones] = @Original_Plus_Por_Salones) AND ([Num_Plus_por_Salon] = @Original_Num_Plus_por_Salon) AND ([Num_AperturasCajon_Detallado] = @Original_Num_AperturasCajon_Detallado) AND ([Num_DiasSemana] = @Original_Num_DiasSemana) AND ([TotalVentas] = @Original_TotalVentas) AND ([IvaAbonos] = @Original_IvaAbonos) AND ([Activar_Idioma_Venta_Carta] = @Original_Activar_Idioma_Venta_Carta) AND ([Descripcion_Idioma1] = @Original_Descripcion_Idioma1) AND ([Descripcion_Idioma2] = @Original_Descripcion_Idioma2) AND ([Descripcion_Idioma3] = @Original_Descripcion_Idioma3) AND ([Descripcion_Idioma4] = @Original_Descripcion_Idioma4) AND ([Idioma1_Activo] = @Original_Idioma1_Activo) AND ([Idioma2_Activo] = @Original_Idioma2_Activo) AND ([Idioma3_Activo] = @Original_Idioma3_Activo) AND ([Idioma4_Activo] = @Original_Idioma4_Activo) AND ([Ruta_Bandera_Idioma1] = @Original_Ruta_Bandera_Idioma1) AND ([Ruta_Bandera_Idioma2] = @Original_Ruta_Bandera_Idioma2) AND ([Ruta_Bandera_Idioma3] = @Original_Ruta_Bandera_Idioma3) AND ([Ruta_Bandera_Idioma4] = @Original_Ruta_Bandera_Idioma4) AND ([CajaTerminales] = @Original_CajaTerminales) AND ([InvitacionesMotivos] = @Original_InvitacionesMotivos) AND ([Activar_Idiomas_EnDocumentos] = @Original_Activar_Idiomas_EnDocumentos) AND ([AvisarEnTpv_StockNegativo] = @Original_AvisarEnTpv_StockNegativo) AND ([InvitacionesMotivosAgrupado] = @Original_InvitacionesMotivosAgrupado) AND ([Productos_Servicios_Empleados] = @Original_Productos_Servicios_Empleados) AND ([NoSumarImporteEnCaja_ValesRecibidos] = @Original_NoSumarImporteEnCaja_ValesRecibidos) AND ([Departamentos_Empleados] = @Original_Departamentos_Empleados) AND ([InfDepartamentos_Empleados] = @Original_InfDepartamentos_Empleados) AND ([DiferenciaPrecios] = @Original_DiferenciaPrecios) AND ([Opcion_Buscador] = @Original_Opcion_Buscador) AND ([Comisiones_Repartidores] = @Original_Comisiones_Repartidores) AND ([Comisiones_Plus_Repartidores] = @Original_Comisiones_Plus_Repartidores) AND ([Activar_Demo_Vending] = @Original_Activar_Demo_Vending) AND ([MultiCajon] = @Original_MultiCajon) AND ([NoVerderBonos_SinClienteAsignado] = @Original_NoVerderBonos_SinClienteAsignado) AND ([EntradaCiegaAlbaC] = @Original_EntradaCiegaAlbaC) AND ([PedirFechaEncargosPan] = @Original_PedirFechaEncargosPan) AND ([UnificarClientesSDO] = @Original_UnificarClientesSDO) AND ([Activar_Demo_Jalsavelnda] = @Original_Activar_Demo_Jalsavelnda) AND ([Diseno_Reservas_Hosteleria] = @Original_Diseno_Reservas_Hosteleria) AND ([EnPlus_HeredarColorDepar] = @Original_EnPlus_HeredarColorDepar) AND ([Traspasos] = @Original_Traspasos) AND ([Traspasos_Mesas] = @Original_Traspasos_Mesas) AND ([Descripcion_ACuenta] = @Original_Descripcion_ACuenta) AND ([LineasDetalle_CajonAutom] = @Original_LineasDetalle_CajonAutom) AND ([Color_Tecla_Base] = @Original_Color_Tecla_Base) AND ([Color_Tecla_Texto] = @Original_Color_Tecla_Texto) AND ([NoAbrirCaja_SiFechaSiatemaDiferente] = @Original_NoAbrirCaja_SiFechaSiatemaDiferente) AND ([EmpleadosCierres] = @Original_EmpleadosCierres) AND ([PreguntarEnviarEmail_AlCrearCliente_Pel] = @Original_PreguntarEnviarEmail_AlCrearCliente_Pel) AND ([DocumentosConComprobante] = @Original_DocumentosConComprobante) AND ([EnSeparacionDeMesas_Tpv] = @Original_EnSeparacionDeMesas_Tpv) AND ([EnDivisionDeMesas_Tpv] = @Original_EnDivisionDeMesas_Tpv) AND ([ActivarReservas] = @Original_ActivarReservas) AND ([Opciones_NumeracionInformes] = @Original_Opciones_NumeracionInformes) AND ([NumeroReferenciaAnulaciones] = @Original_NumeroReferenciaAnulaciones) AND ([Sincronizacion_NombreMaquinaAgente] = @Original_Sincronizacion_NombreMaquinaAgente) AND ([Sincronizacion_IPAgenteRemoto] = @Original_Sincronizacion_IPAgenteRemoto) AND ([Sincronizacion_PuertoAgenteRemoto] = @Original_Sincronizacion_PuertoAgenteRemoto) AND ([Sincronizacion_IDBaseDatos] = @Original_Sincronizacion_IDBaseDatos) AND ([Sincronizacion_Activar] = @Original_Sincronizacion_Activar) AND ([Sincronizacion_TokenAcceso] = @Original_Sincronizacion_TokenAcceso) AND ([Sincronizacion_IntervaloEnvio] = @Original_Sincronizacion_IntervaloEnvio) AND ([Sincronizacion_IntervaloRecepcion] = @Original_Sincronizacion_IntervaloRecepcion) AND ([Sincronizacion_DescripcionBD] = @Original_Sincronizacion_DescripcionBD) AND ([NumComandaWeblink] = @Original_NumComandaWeblink) AND ([ControlFiscalActivo] = @Original_ControlFiscalActivo) AND ([NuevaNumeracionInformes] = @Original_NuevaNumeracionInformes) AND ([ABC_PlusDepartamentos] = @Original_ABC_PlusDepartamentos) AND ([NuevaConfigInformes] = @Original_NuevaConfigInformes) AND ([ImporteMaximoFacturarComanda] = @Original_ImporteMaximoFacturarComanda) AND ([NoHacerFacturasGestion_SiFechaSistemaDiferente] = @Original_NoHacerFacturasGestion_SiFechaSistemaDiferente) AND ([TipoActualizacionAutomaticaDatosRed] = @Original_TipoActualizacionAutomaticaDatosRed) AND ([TipoActualizacionDocumentosComu] = @Original_TipoActualizacionDocumentosComu) AND ([ControlFiscalTipo] = @Original_ControlFiscalTipo) AND ([NIF_EmisorPorDefecto] = @Original_NIF_EmisorPorDefecto))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Desglose_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Desglose_Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Abc_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abc_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Dtos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Dtos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Desglosado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Depar_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Depar_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Depar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Depar_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Depar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Depar_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Desglosado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Impuesto_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Impuesto_Largo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Impuesto_Corto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Impuesto_Corto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apuntes_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apuntes_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tickets_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tickets_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Facturas_Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Albaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Resumen_Total", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfDepar_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfDepar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfDepar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Depar_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Depar_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Depar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Depar_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Depar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Depar_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Detalle_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_Horas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulos_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Horas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Seguimiento_Articulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Seguimiento_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anulaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Resumen_Diario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Diario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Arqueo_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arqueo_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Abonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisiones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisiones_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspaso_Hotel", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspaso_Hotel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Facturas_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Pendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Invitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Propinas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Propinas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Invitaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Menus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Menus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FastFood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tickedts_Agrupados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickedts_Agrupados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descuentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Resumen_Iva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Descuentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Descuentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tickets_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfAbc_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfAbc_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Combinados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Combinados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agrupacion_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Packs", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Packs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfDepar_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_Desglosado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfPlus_Desglosados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Desglosados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Semana", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Semana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anulaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caja_Por_Conceptos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Por_Conceptos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caja_Fra_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Fra_Detallado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiempo_Apertura_Mesas_Anterior", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Apertura_Mesas_Anterior", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiempo_Cierre_Mesas", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Cierre_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Cajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Cajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Informes_Codigo_Desc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Codigo_Desc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_CintaControl", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_CintaControl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usar_ParamGeneral_ParamTerminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_ParamGeneral_ParamTerminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digitos_Numero_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Digitos_Numero_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agrupacion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agrupacion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agrupacion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Omitir_Unid_Act_Almacen", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Omitir_Unid_Act_Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Control_Stock", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Control_Stock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Act_Stock_Recibir_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Act_Stock_Recibir_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Fidelizacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Fidelizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Facturas_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Rectificativas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Comanda_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Comanda_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Oferta_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Oferta_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aplicar_OfertaSDO_En_Tickets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_OfertaSDO_En_Tickets", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usar_DirecTel_En_Comandas_SDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_DirecTel_En_Comandas_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Al_Cerrar_Dia_Con_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Al_Cerrar_Dia_Con_Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Al_Cerrar_Dia_Sin_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Al_Cerrar_Dia_Sin_Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Mitades_Fastfood", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Mitades_Fastfood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inicio_Cta_Clientes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_Clientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digitos_Cta_Clientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Digitos_Cta_Clientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inicio_Cta_Proveedores", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_Proveedores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digitos_Cta_Proveedores", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Digitos_Cta_Proveedores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Abonos_Documentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos_Documentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Punto_Verde_En_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_En_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Punto_Verde_En_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_En_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioCosteBeneficio_PorArticulo_PorAlmacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteBeneficio_PorArticulo_PorAlmacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioCosteAlbaCompra_PorArticulo_PorAlmacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteAlbaCompra_PorArticulo_PorAlmacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Decimales_Precio_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Decimales_Precio_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Decimales_Unidades_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Decimales_Unidades_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Numeracion_Vales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Numeracion_Vales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieFacturacion_Por_Defecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieFacturacion_Por_Defecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieCompras_Por_Defecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieCompras_Por_Defecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plu_Entregas_Cta_Encargos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plu_Entregas_Cta_Encargos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_NumerosDeSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_NumerosDeSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Consumiciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Impresion_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Impresion_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CierreCentralizado_ImpresionDINA4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_ImpresionDINA4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CierreCentralizado_ImpresoraInformes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_ImpresoraInformes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CierreCentralizado_HoraInformes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_HoraInformes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CierreCentralizado_ListarInformesPor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_ListarInformesPor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entradas_RelacionesPublicas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entradas_RelacionesPublicas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplementos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aperturas_Cajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aperturas_Cajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Proporciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proporciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Margenes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Margenes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Doc_Empleado_Resumido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Doc_Empleado_Resumido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opc_Consumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visualizar_Coste_EnVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Coste_EnVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visualizar_Beneficio_EnVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Beneficio_EnVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visualizar_Unidades_EnComprobacionStock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Unidades_EnComprobacionStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Avisar_Salida_Handy", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Salida_Handy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Acceso_Clientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Acceso_Clientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Productos_Servicios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Productos_Servicios", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Exportar_ComprobacionStock", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Exportar_ComprobacionStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Detalle_PlusTyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_PlusTyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Por_Salones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Por_Salones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Plus_por_Salon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Plus_por_Salon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_AperturasCajon_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_AperturasCajon_Detallado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_DiasSemana", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_DiasSemana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IvaAbonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IvaAbonos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Idioma_Venta_Carta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Idioma_Venta_Carta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Idioma1_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma1_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Idioma2_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma2_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Idioma3_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma3_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Idioma4_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma4_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Bandera_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Bandera_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Bandera_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Bandera_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CajaTerminales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CajaTerminales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvitacionesMotivos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Idiomas_EnDocumentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Idiomas_EnDocumentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisarEnTpv_StockNegativo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarEnTpv_StockNegativo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvitacionesMotivosAgrupado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivosAgrupado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Productos_Servicios_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Productos_Servicios_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoSumarImporteEnCaja_ValesRecibidos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoSumarImporteEnCaja_ValesRecibidos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfDepartamentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepartamentos_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiferenciaPrecios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiferenciaPrecios", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_Buscador", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_Buscador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisiones_Repartidores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Repartidores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisiones_Plus_Repartidores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Plus_Repartidores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Demo_Vending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Demo_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MultiCajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MultiCajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoVerderBonos_SinClienteAsignado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoVerderBonos_SinClienteAsignado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EntradaCiegaAlbaC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaCiegaAlbaC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedirFechaEncargosPan", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedirFechaEncargosPan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnificarClientesSDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnificarClientesSDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Demo_Jalsavelnda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Demo_Jalsavelnda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Reservas_Hosteleria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Reservas_Hosteleria", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnPlus_HeredarColorDepar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnPlus_HeredarColorDepar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspasos_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_ACuenta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_ACuenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineasDetalle_CajonAutom", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineasDetalle_CajonAutom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Tecla_Base", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Tecla_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Tecla_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Tecla_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoAbrirCaja_SiFechaSiatemaDiferente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoAbrirCaja_SiFechaSiatemaDiferente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmpleadosCierres", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmpleadosCierres", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreguntarEnviarEmail_AlCrearCliente_Pel", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreguntarEnviarEmail_AlCrearCliente_Pel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentosConComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentosConComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnSeparacionDeMesas_Tpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnSeparacionDeMesas_Tpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnDivisionDeMesas_Tpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnDivisionDeMesas_Tpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarReservas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarReservas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opciones_NumeracionInformes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opciones_NumeracionInformes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroReferenciaAnulaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroReferenciaAnulaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_NombreMaquinaAgente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_NombreMaquinaAgente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_IPAgenteRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IPAgenteRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_PuertoAgenteRemoto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_PuertoAgenteRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_IDBaseDatos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IDBaseDatos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_Activar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_Activar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_TokenAcceso", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_TokenAcceso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_IntervaloEnvio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IntervaloEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_IntervaloRecepcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IntervaloRecepcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sincronizacion_DescripcionBD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_DescripcionBD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumComandaWeblink", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumComandaWeblink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlFiscalActivo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalActivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NuevaNumeracionInformes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevaNumeracionInformes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ABC_PlusDepartamentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ABC_PlusDepartamentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NuevaConfigInformes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevaConfigInformes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImporteMaximoFacturarComanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImporteMaximoFacturarComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoHacerFacturasGestion_SiFechaSistemaDiferente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoHacerFacturasGestion_SiFechaSistemaDiferente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoActualizacionAutomaticaDatosRed", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoActualizacionAutomaticaDatosRed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoActualizacionDocumentosComu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoActualizacionDocumentosComu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlFiscalTipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalTipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF_EmisorPorDefecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_EmisorPorDefecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Desglose_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Desglose_Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Abc_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abc_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Dtos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Dtos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Desglosado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Depar_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Depar_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Depar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Depar_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Depar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Depar_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Desglosado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Impuesto_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Impuesto_Largo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Impuesto_Corto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Impuesto_Corto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apuntes_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apuntes_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tickets_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tickets_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Resumen_Total", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfDepar_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfDepar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfDepar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Depar_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Depar_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Depar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Depar_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Depar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Depar_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Detalle_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_Horas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Horas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Seguimiento_Articulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Seguimiento_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Resumen_Diario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Diario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Arqueo_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arqueo_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Abonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspaso_Hotel", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspaso_Hotel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Pendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Invitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Propinas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Propinas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Invitaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Menus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Menus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tickedts_Agrupados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickedts_Agrupados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descuentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Resumen_Iva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Descuentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Descuentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tickets_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfAbc_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfAbc_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Combinados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Combinados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agrupacion_Plus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Packs", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfDepar_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepar_Desglosado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfPlus_Desglosados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfPlus_Desglosados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Semana", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Semana", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caja_Por_Conceptos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Por_Conceptos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caja_Fra_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Fra_Detallado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiempo_Apertura_Mesas_Anterior", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Apertura_Mesas_Anterior", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiempo_Cierre_Mesas", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Cierre_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Cajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Informes_Codigo_Desc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Codigo_Desc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_CintaControl", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_CintaControl", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usar_ParamGeneral_ParamTerminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_ParamGeneral_ParamTerminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digitos_Numero_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Digitos_Numero_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agrupacion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agrupacion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agrupacion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Omitir_Unid_Act_Almacen", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Omitir_Unid_Act_Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Control_Stock", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Control_Stock", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Act_Stock_Recibir_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Act_Stock_Recibir_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Fidelizacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Fidelizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Rectificativas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Comanda_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Comanda_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Oferta_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Oferta_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aplicar_OfertaSDO_En_Tickets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_OfertaSDO_En_Tickets", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usar_DirecTel_En_Comandas_SDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_DirecTel_En_Comandas_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Al_Cerrar_Dia_Con_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Al_Cerrar_Dia_Con_Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Al_Cerrar_Dia_Sin_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Al_Cerrar_Dia_Sin_Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Mitades_Fastfood", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Mitades_Fastfood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inicio_Cta_Clientes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_Clientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digitos_Cta_Clientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Digitos_Cta_Clientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inicio_Cta_Proveedores", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_Proveedores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digitos_Cta_Proveedores", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Digitos_Cta_Proveedores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Abonos_Documentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos_Documentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Punto_Verde_En_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_En_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Punto_Verde_En_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_En_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrecioCosteBeneficio_PorArticulo_PorAlmacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteBeneficio_PorArticulo_PorAlmacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrecioCosteAlbaCompra_PorArticulo_PorAlmacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteAlbaCompra_PorArticulo_PorAlmacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Decimales_Precio_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Decimales_Precio_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Decimales_Unidades_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Decimales_Unidades_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Numeracion_Vales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Numeracion_Vales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieFacturacion_Por_Defecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieFacturacion_Por_Defecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieCompras_Por_Defecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieCompras_Por_Defecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plu_Entregas_Cta_Encargos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plu_Entregas_Cta_Encargos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_NumerosDeSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_NumerosDeSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Consumiciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Impresion_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Impresion_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CierreCentralizado_ImpresionDINA4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_ImpresionDINA4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CierreCentralizado_ImpresoraInformes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_ImpresoraInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CierreCentralizado_HoraInformes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_HoraInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CierreCentralizado_ListarInformesPor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CierreCentralizado_ListarInformesPor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entradas_RelacionesPublicas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entradas_RelacionesPublicas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Consumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplementos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aperturas_Cajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aperturas_Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Proporciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proporciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Margenes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Margenes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Doc_Empleado_Resumido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Doc_Empleado_Resumido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opc_Consumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opc_Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visualizar_Coste_EnVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Coste_EnVenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visualizar_Beneficio_EnVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Beneficio_EnVenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visualizar_Unidades_EnComprobacionStock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Unidades_EnComprobacionStock", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Avisar_Salida_Handy", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Salida_Handy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Acceso_Clientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Acceso_Clientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Productos_Servicios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Productos_Servicios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Exportar_ComprobacionStock", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Exportar_ComprobacionStock", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Detalle_PlusTyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_PlusTyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Por_Salones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Por_Salones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Plus_por_Salon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Plus_por_Salon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_AperturasCajon_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_AperturasCajon_Detallado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_DiasSemana", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_DiasSemana", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IvaAbonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IvaAbonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Idioma_Venta_Carta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Idioma_Venta_Carta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Idioma1_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma1_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Idioma2_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma2_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Idioma3_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma3_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Idioma4_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Idioma4_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Bandera_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Bandera_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Bandera_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Bandera_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CajaTerminales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CajaTerminales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesMotivos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Idiomas_EnDocumentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Idiomas_EnDocumentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisarEnTpv_StockNegativo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarEnTpv_StockNegativo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesMotivosAgrupado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivosAgrupado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Productos_Servicios_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Productos_Servicios_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoSumarImporteEnCaja_ValesRecibidos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoSumarImporteEnCaja_ValesRecibidos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfDepartamentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfDepartamentos_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiferenciaPrecios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiferenciaPrecios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_Buscador", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_Buscador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones_Repartidores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Repartidores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones_Plus_Repartidores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Plus_Repartidores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Demo_Vending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Demo_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MultiCajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MultiCajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoVerderBonos_SinClienteAsignado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoVerderBonos_SinClienteAsignado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EntradaCiegaAlbaC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaCiegaAlbaC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PedirFechaEncargosPan", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedirFechaEncargosPan", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnificarClientesSDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnificarClientesSDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Demo_Jalsavelnda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Demo_Jalsavelnda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Reservas_Hosteleria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Reservas_Hosteleria", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EnPlus_HeredarColorDepar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnPlus_HeredarColorDepar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasos_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_ACuenta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_ACuenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineasDetalle_CajonAutom", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineasDetalle_CajonAutom", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Tecla_Base", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Tecla_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Tecla_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Tecla_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoAbrirCaja_SiFechaSiatemaDiferente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoAbrirCaja_SiFechaSiatemaDiferente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EmpleadosCierres", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmpleadosCierres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PreguntarEnviarEmail_AlCrearCliente_Pel", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreguntarEnviarEmail_AlCrearCliente_Pel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentosConComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentosConComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EnSeparacionDeMesas_Tpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnSeparacionDeMesas_Tpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EnDivisionDeMesas_Tpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnDivisionDeMesas_Tpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarReservas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarReservas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opciones_NumeracionInformes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opciones_NumeracionInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroReferenciaAnulaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroReferenciaAnulaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_NombreMaquinaAgente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_NombreMaquinaAgente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_IPAgenteRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IPAgenteRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_PuertoAgenteRemoto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_PuertoAgenteRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_IDBaseDatos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IDBaseDatos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_Activar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_Activar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_TokenAcceso", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_TokenAcceso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_IntervaloEnvio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IntervaloEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_IntervaloRecepcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_IntervaloRecepcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sincronizacion_DescripcionBD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sincronizacion_DescripcionBD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumComandaWeblink", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumComandaWeblink", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlFiscalActivo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalActivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NuevaNumeracionInformes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevaNumeracionInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ABC_PlusDepartamentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ABC_PlusDepartamentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NuevaConfigInformes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevaConfigInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImporteMaximoFacturarComanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImporteMaximoFacturarComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoHacerFacturasGestion_SiFechaSistemaDiferente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoHacerFacturasGestion_SiFechaSistemaDiferente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoActualizacionAutomaticaDatosRed", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoActualizacionAutomaticaDatosRed", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoActualizacionDocumentosComu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoActualizacionDocumentosComu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlFiscalTipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalTipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF_EmisorPorDefecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_EmisorPorDefecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
    End Class
End Namespace

