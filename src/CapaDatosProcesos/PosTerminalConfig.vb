' Holds one point-of-sale terminal's configuration, read from the SQL database into typed DataSets
' and served through properties and lookup functions. The constructor creates the containers and,
' when asked, calls Leer. Leer runs under a lock and fills the terminal row, the payment methods,
' the price types, the articles, the salons, the series and several single-row settings tables,
' caching the rows that other members read later. Errors never escape Leer: they set
' HasPendingSync and leave the message in TerminalName. Price profiles are read lazily into a
' dictionary keyed by profile code, and salon lists are built into dictionaries that the caller
' owns and passes in.
Imports System.ComponentModel
Imports CapaDatos
Imports CapaDatos_Stocks

<DefaultProperty("HayError")>
Partial Public Class PosTerminalConfig
    Implements IDisposable
    ''' <summary>
    ''' Set when Leer finds no terminal row or catches an exception, and cleared at the start of
    ''' every Leer.
    ''' </summary>
    Dim _hasPendingSync As Boolean
    ''' <summary>
    ''' Becomes True only when Leer gets through every fill without error; the early return for a
    ''' missing terminal row never reaches it.
    ''' </summary>
    Dim _isLoaded As Boolean
    ''' <summary>
    ''' True while Leer runs inside its lock; the Finally clears it on success, on failure and on
    ''' the early return.
    ''' </summary>
    Dim _isLoading As Boolean
    ''' <summary>
    ''' The terminal's Codigo_Local as read by Leer, 0 when the column is null.
    ''' </summary>
    Dim _localCode As Decimal
    ''' <summary>
    ''' The date the configuration applies to; TextoRebajasActivas compares it with the sales limit
    ''' date.
    ''' </summary>
    Dim _loadDate As DateTime
    Dim _terminalCode As Int32
    ''' <summary>
    ''' Holds the terminal row, every payment method and Tpv_Articulos; Dispose releases it.
    ''' </summary>
    Dim _posParameters As Global.CapaDatos.DsParametrosTpv
    ''' <summary>
    ''' One DsPerfilesTpv per price profile code, added by ApplyDocumentCode on first request and
    ''' replaced when it is forced to reread.
    ''' </summary>
    Dim _profiles As Dictionary(Of Decimal, DsPerfilesTpv)
    Dim _commentProfiles As Dictionary(Of Decimal, DsPerfilesComentariosTpv)
    ''' <summary>
    ''' Holds this terminal's TerminalesTipoPrecio and Terminales_HoraFeliz lines.
    ''' </summary>
    Dim _terminals As DsTerminales
    Dim _printers As DsImpresoras
    ReadOnly _waiters As DsCamareros
    ''' <summary>
    ''' Every salon and every salon price-type line, read whole by Leer; the salon members filter
    ''' them by the terminal's settings.
    ''' </summary>
    ReadOnly _rooms As DsSalones
    ReadOnly _hotelTransferData As DsConfig_TraspasoHotel
    ReadOnly _missingItemSoundData As DsSonidoArticuloInexistente
    ReadOnly _sdoData As DsConfigSDO
    ReadOnly _deliveryPeople As DsRepartidores
    ReadOnly _loyaltyData As DsConfigFidelizacion
    Dim _auxiliaryTable As DataTable
    ''' <summary>
    ''' Every series row, looked up by FindBySerie in memory.
    ''' </summary>
    ReadOnly _series As DsSeries
    ''' <summary>
    ''' Filled one row at a time by ObtenerRelacionPublica as codes are asked for, so it works as a
    ''' growing cache.
    ''' </summary>
    ReadOnly _publicRelations As DsRelacionesPublicas
    ReadOnly _temporaryPricesData As DsPreciosTemporales
    ReadOnly _mobileTopUpData As DsConfigRecargasMovil
    ''' <summary>
    ''' Holds the single sales-activation row, if any; TextoRebajasActivas reads it through
    ''' _discountActivationRow.
    ''' </summary>
    Dim _discountActivation As DsActivacion_RebajasTyC
    ReadOnly _jalterixData As DsJalterix
    Dim _extraTable As DataTable
    ReadOnly _noMoreTicketsData As DsConfigNoMasTickets
    ReadOnly _transferReasons As Global.CapaDatos_Stocks.DsMotivosTraspaso
    ReadOnly _vatTable As Global.CapaDatos.DsIva.IvaDataTable
    ReadOnly _androidPaymentMethods As Global.CapaDatos.DsConfigAndroid.Config_Android_FormasPagoDataTable
    Dim _allowsSplitTickets As Boolean
    Dim _allowsTipping As Boolean
    Dim _terminalName As String
    Dim _showsWaiterName As Boolean
    ''' <summary>
    ''' Column list for the terminal query. Several columns are renamed with AS, so the typed row's
    ''' names (Sistema_Accesos, ConCliente_FS, the *_NoMenores hours, the *_Gestion series values)
    ''' differ from the table's. The Locales, Series and two Almacenes columns exist only through
    ''' the joins in TerminalFromClause, so the two constants must change together.
    ''' </summary>
    Const TerminalSelectFields As String =
        "Terminales.Codigo, Terminales.Descripcion, " & vbCrLf &
        "Terminales.Codigo_Local, Locales.Numero_Identificacion_Local, " & vbCrLf &
        "Terminales.Impresora_Cajon, Terminales.Impresora_Informes, Terminales.Impresora_Display, Terminales.Impresora_Pedidos_Almacen, " & vbCrLf &
        "Terminales.Forma_Pago1, Terminales.Forma_Pago2, Terminales.Forma_Pago3, Terminales.Forma_Pago4, Terminales.Forma_Pago5, Terminales.Forma_Pago6, Terminales.Forma_Pago7, Terminales.Forma_Pago8, Terminales.Forma_Pago9, Terminales.Forma_Pago10, " & vbCrLf &
        "Terminales.FormaPago_ParaErrores, " & vbCrLf &
        "Terminales.Perfil_Plus, " & vbCrLf &
        "Terminales.Descuento, " & vbCrLf &
        "Terminales.Tipo_Precio_Personal, " & vbCrLf &
        "Terminales.MaxiPantalla_Defecto, " & vbCrLf &
        "Terminales.Desactivar_Combinado_Auto, Terminales.NoDesactivar_Combinado_AL_Cerrar_Ticket, " & vbCrLf &
        "Terminales.Visualizar_Camarero_Comanda, Terminales.Visualizar_Nivel_Comandas, " & vbCrLf &
        "Terminales.Sistema_Acsesos AS Sistema_Accesos, Terminales.Salon_Defecto, Terminales.Trabajar_ConTodosLosSalones, Terminales.Salon_Utilizable1, Terminales.Salon_Utilizable2, Terminales.Salon_Utilizable3, Terminales.Salon_Utilizable4, Terminales.Salon_Utilizable5, " & vbCrLf &
        "Terminales.Pago_Directo, Terminales.Forma_Pago_Directo_Tarjeta, " & vbCrLf &
        "Terminales.Cerrar_Sin_Imprimir, Terminales.VisualizarOpcion_EnviosEmail, Terminales.ConCliente_PermitirFacSim AS ConCliente_FS, Terminales.ConCliente_PermitirAlbaran AS ConCliente_AL, Terminales.ConCliente_PermitirFacAlbaran AS ConCliente_FA, " & vbCrLf &
        "Terminales.Camarero_Defecto, Terminales.CamarerosTerminal_CamarerosGeneral, " & vbCrLf &
        "Terminales.Empleado_Grafico, Terminales.Recuperar_Empleado_Ultima_Linea, Terminales.No_Permitir_Cambio_Empleado_Por_Operacion, Terminales.Control_Empleados, Terminales.Empleados_Solo_Con_Dispositivo, Terminales.TipoOrdenacion_Empleados, " & vbCrLf &
        "Terminales.Imp_Aviso_Caja1, Terminales.Imp_Aviso_Caja2, Terminales.Imp_Aviso_Caja3, " & vbCrLf &
        "Terminales.Mejor_Precio_Cliente, Terminales.AvisarSiClienteConTicketsPendientes, " & vbCrLf &
        "Terminales.Pedir_Comensales, Terminales.Obligatorio_EntrarComensales, " & vbCrLf &
        "Terminales.Cantidad_Sola, " & vbCrLf &
        "Terminales.Mantener_PrecioManual_Barra, Terminales.Mantener_PrecioManual_Salon, " & vbCrLf &
        "Terminales.Multiseleccion_Lineas, " & vbCrLf &
        "Terminales.Perfil_ColoresTPV, " & vbCrLf &
        "Terminales.Impresora_Comprobante_Tic_Aparc, Terminales.Diseno_Comprobante_Tic_Aparc, Terminales.Aparca_Tic_Empleado, Terminales.Coment_Tic_Aparcados, Terminales.Imprimir_Comprobante_Aparcar, Terminales.Activar_Diseno_Barra, Terminales.Diseno_Barra, Terminales.AlRecuperar_TicAparcado, Terminales.Referencia_TicAparcado, " & vbCrLf &
        "Terminales.Activar_Menus_Auto, Terminales.Activar_FastFood_Auto, " & vbCrLf &
        "Terminales.Comentario_Repeticiones_TicFac, Terminales.Numero_Max_Repeticiones_TicFac, Terminales.Texto_Emision_Comprobante, " & vbCrLf &
        "Terminales.Texto_Display_Linea_Inicial1, Terminales.Texto_Display_Linea_Inicial2, Terminales.Texto_Display_Cortesia_Linea1, Terminales.Texto_Display_Cortesia_Linea2, Terminales.Texto_Display_Linea_Final1, Terminales.Texto_Display_Linea_Final2, Terminales.Tiempo_Display_Mensaje_Cortesia, " & vbCrLf &
        "Terminales.BorrarDisplayDespuesDeTicket, " & vbCrLf &
        "Terminales.Activar_Fondo_Espera, Terminales.Fondo_Espera_Salon_Imagen, Terminales.Fondo_Espera_Tiempo_Activacion, Terminales.Fondo_Espera_Ruta_Imagen, " & vbCrLf &
        "Terminales.Tiempo_Bloqueo_Automatico, Terminales.Password_Bloqueo, " & vbCrLf &
        "Terminales.Imprimir_Ticket, Terminales.Tipo_Agrupacion, " & vbCrLf &
        "Terminales.Impresora_Auxiliar, Terminales.Impresion_Cocina_En_Todas_Las_Impresoras, Terminales.Destacar_Articulos_En_Cocina, Terminales.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy, Terminales.Utilizar_Conf_ImpAux_DeSalones_Para_Handys, Terminales.Imp_Aux_AgruparPLUS, Terminales.Imp_Aux_GenerarCambioAlModificarUnidades, Terminales.ImpAux_Diseno_Aviso_Traspaso, Terminales.Diseno_Avisos_Cocina, Terminales.ImpAux_Imprimir_Aviso_Traspaso, Terminales.TipoOrdenacion_ImpAux, Terminales.ImpAux_Imprimir_BaseFF, " & vbCrLf &
        "Terminales.Activar_HoraFeliz, Terminales.OmitirPrecio_ActivarDosxUno, " & vbCrLf &
        "Terminales.Con_Suplementos, Terminales.Con_Dto_Linea, " & vbCrLf &
        "Terminales.Peticion_Cambio, Terminales.Peticion_Cambio_Mesas, " & vbCrLf &
        "Terminales.Almacen_Salida, AlmacenTerm.Descripcion AS Nombre_Almacen_Salida, Terminales.Almacen_Salida_Comandas_Externas, AlmacenExt.Descripcion AS Nombre_Almacen_Salida_Externas, Terminales.Motivo_Regularizacion, " & vbCrLf &
        "Terminales.Depar_Defecto_Suplementos, Terminales.Tipo_Precio_Regalo, " & vbCrLf &
        "Terminales.Tipo_Precio_SDO, Terminales.Repartidor_PorDefecto, " & vbCrLf &
        "Terminales.Pedir_Motivo_Abonos, Terminales.Pedir_Motivo_Anulaciones, Terminales.Pedir_Motivo_AnulacionesComprobante, Terminales.Pedir_Motivo_AnulacionesCocina, Terminales.Pedir_Motivo_Invitaciones, " & vbCrLf &
        "Terminales.Diseno_Vales, Terminales.Ticket_Regalo_Tda, Terminales.Diseno_ChequeRegalo, " & vbCrLf &
        "Terminales.Nombre_Precio1, Terminales.Nombre_Precio2, Terminales.Nombre_Precio3, Terminales.Nombre_Precio4, Terminales.Nombre_Precio5, " & vbCrLf &
        "Terminales.VisualizacionDisplayPeso, Terminales.Modo_Balanza, " & vbCrLf &
        "Terminales.Informes_Nombre_Empresa, Terminales.Informes_Direccion, Terminales.Informes_Poblacion, Terminales.Informes_Nif, " & vbCrLf &
        "Terminales.Diseno_Guardarropa, Terminales.Tipo_Precio_Entradas, Terminales.Entradas_Para_Todos_Terminales AS Activar_Control_Consumiciones, Terminales.Disenyo_Entradas AS Diseno_Entradas, Terminales.Disenyo_Consumicion AS Diseno_Consumiciones, " & vbCrLf &
        "Terminales.Lunes_HoraInicial AS Lunes_HoraIni_NoMenores, Terminales.Lunes_horaFinal AS Lunes_HoraFin_NoMenores, Terminales.Martes_HoraInicial AS Martes_HoraIni_NoMenores, Terminales.Martes_HoraFinal AS Martes_HoraFin_NoMenores, Terminales.Miercoles_HoraInicial AS Miercoles_HoraIni_NoMenores, Terminales.Miercoles_HoraFinal AS Miercoles_HoraFin_NoMenores, Terminales.Jueves_HoraInicial AS Jueves_HoraIni_NoMenores, Terminales.Jueves_HoraFinal AS Jueves_HoraFin_NoMenores, Terminales.Viernes_HoraInicial AS Viernes_HoraIni_NoMenores, Terminales.Viernes_HoraFinal AS Viernes_HoraFin_NoMenores, Terminales.Sabado_HoraInicial AS Sabado_HoraIni_NoMenores, Terminales.Sabado_HoraFinal AS Sabado_HoraFin_NoMenores, Terminales.Domingo_HoraInicial AS Domingo_HoraIni_NoMenores, Terminales.Domingo_HoraFinal AS Domingo_HoraFin_NoMenores, " & vbCrLf &
        "Terminales.Serie_Albaranes, Series.Iva_Incluidor_Venta AS Iva_Incluido_Albaranes_Gestion, Series.Iva_Articulo_o_Iva_Cliente_Ventas AS IvaArticulo_IvaCliente_Albaranes_Gestion, Series.Codigo_Iva AS Tipo_Iva_Albaranes_Gestion, Series.Num_Copias_Facturas_Ventas AS Num_Copias_Facturas_Gestion, Series.Disenyos_Albaranes_Venta AS Diseno_Albaranes_Gestion, Series.Disenyo_Albaranes_NOValorados_Venta AS Diseno_Albaranes_NoValorados_Gestion, Series.Disenyos_Facturas_Venta AS Diseno_Facturas_Gestion, " & vbCrLf &
        "Terminales.Impresora_DocumentosGestion, " & vbCrLf &
        "Terminales.Diseno_Bonos, " & vbCrLf &
        "Terminales.Diseno_Encargos, " & vbCrLf &
        "Terminales.Codigo_Plantilla_Com, " & vbCrLf &
        "Terminales.Codigo_Config_Email, " & vbCrLf &
        "Terminales.Perfil_SuTurno, " & vbCrLf &
        "Terminales.Esperar_Avisos_Jalsavelnda, " & vbCrLf &
        "Terminales.DevoluIVA, " & vbCrLf &
        "Terminales.Pedir_Cod_Informativo, Terminales.Asignar_CPCli_A_CodInformativo, " & vbCrLf &
        "Terminales.ImpAux_TipoRecepcionAvisosMonitor, Terminales.Direccion_MonitorDeEntrega, Terminales.MonitorDeEntrega_Activo, Terminales.AvisoBarra_MonitorDeEntrega, Terminales.AvisoMesas_MonitorDeEntrega, " & vbCrLf &
        "Terminales.OpcionParaCerrarAlCobrar, " & vbCrLf &
        "Terminales.AbrirCajonDespuesDeCerrar, Terminales.DesactivarPagoDirectoConsumoPersonal, Terminales.VisualizarEtiquetaComprobanteEnTpv, " & vbCrLf &
        "Terminales.ImpAux_PresupuestosTpv, Terminales.Diseno_PresupuestosTpv"
    ''' <summary>
    ''' Left outer joins keep the terminal row even when its local, its delivery-note series or
    ''' either warehouse does not exist; the joined columns then come back null.
    ''' </summary>
    Const TerminalFromClause As String =
        "Terminales LEFT OUTER JOIN " & vbCrLf &
        "Locales ON Terminales.Codigo_Local = Locales.Codigo LEFT OUTER JOIN " & vbCrLf &
        "Series ON Terminales.Serie_Albaranes = Series.Serie LEFT OUTER JOIN " & vbCrLf &
        "Almacenes AS AlmacenTerm ON Terminales.Almacen_Salida = AlmacenTerm.Codigo LEFT OUTER JOIN " & vbCrLf &
        "Almacenes AS AlmacenExt ON Terminales.Almacen_Salida_Comandas_Externas = AlmacenExt.Codigo"
    ''' <summary>
    ''' The single ParametrosDelTerminal row, Nothing until Leer finds the terminal; most members
    ''' check it for Nothing before reading columns.
    ''' </summary>
    Dim _terminalSettings As Global.CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow
    Dim _defaultRoomCode As Int32
    Dim _printsLabels As Boolean
    Dim _usesKitchenDisplay As Boolean
    ''' <summary>
    ''' The first TerminalesTipoPrecio line by Linea, Nothing when the terminal has none.
    ''' </summary>
    Dim _terminalPriceType As Global.CapaDatos.DsTerminales.TerminalesTipoPrecioRow
    ''' <summary>
    ''' The first Terminales_HoraFeliz line by Linea, Nothing when the terminal has none.
    ''' </summary>
    Dim _happyHourRow As Global.CapaDatos.DsTerminales.Terminales_HoraFelizRow
    ''' <summary>
    ''' Serialises Leer and ApplyDocumentCode on the same instance, so a full reread and a profile
    ''' load do not fill tables at the same time.
    ''' </summary>
    Dim _syncLock As Object
    Dim _allowsDiscounts As Boolean
    Dim _allowsGifts As Boolean
    ''' <summary>
    ''' TicketFactura, NumeroEnTerminal and OrdenEnPantalla are selected as the constant 0 so the
    ''' typed table's columns get a value. COALESCE makes FormaPago_Destino and Tipo_FP_Destino read
    ''' 0 rather than null for a method with no target. Keep this list in step with
    ''' PaymentMethodFromClause, which supplies the FormasDePago_Destino alias.
    ''' </summary>
    Const PaymentMethodSelectFields As String =
        "FormasDePago.Codigo, " & vbCrLf &
        "                                           FormasDePago.Descripcion, " & vbCrLf &
        "                                           0 AS TicketFactura, " & vbCrLf &
        "                                           0 AS NumeroEnTerminal, " & vbCrLf &
        "                                           0 AS OrdenEnPantalla," & vbCrLf &
        "                                           FormasDePago.Sumar_Importe_Aviso_Caja, " & vbCrLf &
        "                                           FormasDePago.Pagos_No_Acumulables, " & vbCrLf &
        "                                           FormasDePago.Tipo_FP, " & vbCrLf &
        "                                           COALESCE(FormasDePago_Destino.Codigo,0) as FormaPago_Destino, " & vbCrLf &
        "                                           COALESCE(FormasDePago_Destino.Tipo_FP,0) As Tipo_FP_Destino, " & vbCrLf &
        "                                           FormasDePago.Tipo_Pasarela, " & vbCrLf &
        "                                           FormasDePago.FP_SinCambio, " & vbCrLf &
        "                                           FormasDePago.Recibo_Bancario, " & vbCrLf &
        "                                           FormasDePago.EmitirVencimientos_SinRecibos, " & vbCrLf &
        "                                           FormasDePago.Activar_Divisa_Gibraltar, " & vbCrLf &
        "                                           FormasDePago.UnaLibra_x_Euros_Gibraltar," & vbCrLf &
        "                                           FormasDePago.Tipo_Pasarela_Web," & vbCrLf &
        "                                           FormasDePago.NoAbrirCajon"
    ''' <summary>
    ''' The self-join gives each payment method its target method. The left join keeps the methods
    ''' that have no target or whose target code does not exist.
    ''' </summary>
    Const PaymentMethodFromClause As String =
        "FormasDePago LEFT OUTER Join  " & vbCrLf &
        "                                             FormasDePago AS FormasDePago_Destino ON " & vbCrLf &
        "                                             FormasDePago.FormaPago_Destino = FormasDePago_Destino.Codigo"
    Shared _sharedFlag As Boolean
    Shared _sharedAmount As Decimal
    ''' <summary>
    ''' Slots Forma_Pago1 to Forma_Pago9 cached by Leer, each Nothing when the slot is empty or
    ''' names a method missing from FormasDePago. Slot 10 has no field: GetPaymentMethodKey and
    ''' ObtenerFormasPagoTerminal read it straight from the terminal row.
    ''' </summary>
    Dim _paymentMethod1 As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
    Dim _paymentMethod2 As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
    Dim _paymentMethod3 As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
    Dim _paymentMethod4 As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
    Dim _paymentMethod5 As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
    Dim _paymentMethod6 As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
    Dim _paymentMethod7 As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
    Dim _paymentMethod8 As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
    Dim _paymentMethod9 As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
    Dim _employeeReadings As Global.CapaDatos.DsParametrosTpv.EmpleadosParaTpvLecturasDataTable
    Dim _hasHotelTransfer As Boolean
    Dim _hotelTransferConfig As Global.CapaDatos.DsConfig_TraspasoHotel.Config_TraspasoHotelRow
    ''' <summary>
    ''' True when this terminal has a Sonido_Articulo_Inexistente row; _missingItemSound then holds
    ''' the first one.
    ''' </summary>
    Dim _playsMissingItemSound As Boolean
    Dim _missingItemSound As Global.CapaDatos.DsSonidoArticuloInexistente.Sonido_Articulo_InexistenteRow
    Dim _showsLoyaltyPrompt As Boolean
    ''' <summary>
    ''' True whenever a Config_Fidelizacion row exists, whatever that row contains.
    ''' </summary>
    Dim _hasLoyalty As Boolean
    Dim _loyaltyConfig As Global.CapaDatos.DsConfigFidelizacion.Config_FidelizacionRow
    ''' <summary>
    ''' Puntos_Minimos of the loyalty row, 0 when that column is null; Leer leaves it unchanged when
    ''' no loyalty row exists.
    ''' </summary>
    Dim _loyaltyMinimum As Decimal
    Dim _loyaltyMaximum As Decimal
    Dim _sdoConfig As Global.CapaDatos.DsConfigSDO.ConfigSDORow
    Dim _pendingTable As System.Data.DataTable
    Dim _optionCache As Dictionary(Of String, Boolean)
    Dim _secondaryTable As System.Data.DataTable
    Dim _mobileTopUpConfig As Global.CapaDatos.DsConfigRecargasMovil.Config_RecargasMovilRow
    Dim _hasMobileTopUp As Boolean
    Dim _articleRow As Global.CapaDatos.DsParametrosTpv.Tpv_ArticulosRow
    Dim _discountTermsTable As DataTable
    ''' <summary>
    ''' The first Activacion_RebajasTyC row by Codigo, Nothing when the table is empty.
    ''' </summary>
    Dim _discountActivationRow As Global.CapaDatos.DsActivacion_RebajasTyC.Activacion_RebajasTyCRow
    ''' <summary>
    ''' "1" to "3" or "", worked out once per Leer from _loadDate, so a change of the activation row
    ''' shows only after the next Leer.
    ''' </summary>
    Dim _discountTermsText As String
    Dim _jalterixConfig As Global.CapaDatos.DsJalterix.Config_JalterixRow
    ''' <summary>
    ''' True only when a Config_Jalterix row exists and its ActivarJalterix is non-null and True.
    ''' </summary>
    Dim _hasJalterix As Boolean
    Dim _noMoreTicketsConfig As Global.CapaDatos.DsConfigNoMasTickets.Config_NoMasTicketsRow
    Dim _hasNoMoreTickets As Boolean
    Dim _noMoreTicketsAmount As Decimal
    ''' <summary>
    ''' Declared as a plain DataTable but created as ConfiguracionDataTable, which is what lets Leer
    ''' cast its first row to ConfiguracionRow.
    ''' </summary>
    Dim _secondDocumentTable As DataTable
    ''' <summary>
    ''' The first second-document configuration row; when it is Nothing, DebeImprimirVale always
    ''' answers False.
    ''' </summary>
    Dim _secondDocumentConfig As DsImpresionSegundoDocumento.ConfiguracionRow
    Dim _secondDocumentRate As Decimal
    Dim _secondDocumentIndex As Int32
    Dim _reportText As String
    Dim _visaPayLinkLines As Global.CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow

    ''' <summary>
    ''' Configuration of the point of sale Terminal on Fecha. With Cargar the terminal, its
    ''' payment methods and its price settings are read at once; HasPendingSync then tells
    ''' whether that failed and TerminalName holds the reason.
    ''' </summary>
    Public Sub New(ByVal Terminal As Int32, ByVal Fecha As DateTime, ByVal TerminalId As Int32, ByVal Cargar As Boolean)
        ' The lock object has to exist before Leer runs, because Leer locks on it.
        _syncLock = New Object
        _terminalCode = Terminal
        _loadDate = Fecha
        _optionCache = New Dictionary(Of String, Boolean)
        _posParameters = New Global.CapaDatos.DsParametrosTpv
        _terminals = New DsTerminales
        _jalterixData = New DsJalterix
        _loyaltyData = New DsConfigFidelizacion
        _profiles = New Dictionary(Of Decimal, DsPerfilesTpv)
        _rooms = New DsSalones
        _series = New DsSeries
        _publicRelations = New DsRelacionesPublicas
        _temporaryPricesData = New DsPreciosTemporales
        _missingItemSoundData = New DsSonidoArticuloInexistente
        _discountActivation = New DsActivacion_RebajasTyC
        ' Must be the typed table: Leer casts its rows to ConfiguracionRow.
        _secondDocumentTable = New DsImpresionSegundoDocumento.ConfiguracionDataTable
        ' Starting the texts at "" means their properties return "" rather than Nothing when
        ' nothing has been read, or when Cargar is False.
        _terminalName = ""
        _reportText = ""
        _discountTermsText = ""
        ' Without Cargar nothing is read. Until a later Leer, the row-based members see a Nothing
        ' terminal row and empty tables, so they answer Nothing, 0, "" or False.
        If Cargar Then Leer()
    End Sub

    ''' <summary>
    ''' Reads the terminal's settings, its payment methods 1 to 9, its price type for the day's
    ''' shift and the loyalty and Jalterix settings.
    ''' </summary>
    Public Sub Leer()
        ' The whole read holds the lock, so a second caller waits and then reads everything again
        ' from the start.
        SyncLock _syncLock
            ' The flags are reset before Try so a message from an earlier failure does not outlive
            ' a successful read.
            _isLoading = True
            _hasPendingSync = False
            _terminalName = ""
            Try
                ' One parameter list is reused by every query that filters on the terminal code.
                Dim Parametros As New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", _terminalCode)}
                Using ta As New CapaUtil.zTableAdapter
                    ' The joined terminal query, restricted to this terminal's code.
                    ta.FillConParametros(_posParameters.ParametrosDelTerminal, TerminalSelectFields, TerminalFromClause, "Terminales.Codigo = @Codigo", Parametros, "", True)
                    ' No row means the terminal is not configured. The Return sits inside Try, so
                    ' the Finally still clears _isLoading, while _isLoaded stays as it was.
                    If _posParameters.ParametrosDelTerminal.Rows.Count = 0 Then
                        _hasPendingSync = True
                        _terminalName = String.Format("Falta configurar el terminal {0}.", _terminalCode)
                        Return
                    End If
                    ' Only the first row is used.
                    _terminalSettings = _posParameters.ParametrosDelTerminal(0)
                    ' A null local becomes 0.
                    _localCode = CDec(If(IsDBNull(_terminalSettings("Codigo_Local")), 0D, _terminalSettings("Codigo_Local")))

                    ' Every payment method is read, not only the terminal's, so ObtenerFormaPago
                    ' can answer any code from memory. This fill must come after _terminalSettings
                    ' is set, because FormaPagoDelTerminal reads the slot codes from it.
                    ta.Fill(_posParameters.FormasDePago, PaymentMethodSelectFields, PaymentMethodFromClause, "", "FormasDePago.Codigo", True)
                    ' For example, Forma_Pago3 = 5 makes _paymentMethod3 the row of method 5, or
                    ' Nothing if code 5 is not in FormasDePago.
                    _paymentMethod1 = FormaPagoDelTerminal(1)
                    _paymentMethod2 = FormaPagoDelTerminal(2)
                    _paymentMethod3 = FormaPagoDelTerminal(3)
                    _paymentMethod4 = FormaPagoDelTerminal(4)
                    _paymentMethod5 = FormaPagoDelTerminal(5)
                    _paymentMethod6 = FormaPagoDelTerminal(6)
                    _paymentMethod7 = FormaPagoDelTerminal(7)
                    _paymentMethod8 = FormaPagoDelTerminal(8)
                    _paymentMethod9 = FormaPagoDelTerminal(9)

                    ' Both price tables are ordered by Linea, so the cached row below is the
                    ' lowest line.
                    ta.FillConParametros(_terminals.TerminalesTipoPrecio, "*", "TerminalesTipoPrecio", "Codigo = @Codigo", Parametros, "Linea", True)
                    ta.FillConParametros(_terminals.Terminales_HoraFeliz, "*", "Terminales_HoraFeliz", "Codigo = @Codigo", Parametros, "Linea", True)
                    _terminalPriceType = If(_terminals.TerminalesTipoPrecio.Count > 0, _terminals.TerminalesTipoPrecio(0), Nothing)
                    _happyHourRow = If(_terminals.Terminales_HoraFeliz.Count > 0, _terminals.Terminales_HoraFeliz(0), Nothing)

                    ' Config_Jalterix is read whole and only its first row by Codigo is used.
                    ta.Fill(_jalterixData.Config_Jalterix, "*", "Config_Jalterix", "", "Codigo", True)
                    _jalterixConfig = If(_jalterixData.Config_Jalterix.Count > 0, _jalterixData.Config_Jalterix(0), Nothing)
                    _hasJalterix = _jalterixConfig IsNot Nothing AndAlso Not _jalterixConfig.IsNull("ActivarJalterix") AndAlso _jalterixConfig.ActivarJalterix

                    ' Tpv_Articulos is read whole, so ObtenerArticulo never queries.
                    ta.Fill(_posParameters.Tpv_Articulos, "*", "Tpv_Articulos", "", "Codigo", True)
                    ta.FillConParametros(_temporaryPricesData.Precios_Temporales, "*", "Precios_Temporales", "Terminal = @Codigo", Parametros, "Articulo", True)
                    ' The salons and their price-type lines are read in full; the salon members
                    ' apply the terminal's own settings in memory.
                    ta.Fill(_rooms.Salones, "*", "Salones", "", "Codigo", True)
                    ta.Fill(_rooms.SalonesTipoPrecio, "*", "SalonesTipoPrecio", "", "Codigo, Linea", True)
                    ta.Fill(_series.Series, "*", "Series", "", "Serie", True)

                    ' A row for this terminal means the sound is played; the first row is the one
                    ' kept.
                    ta.FillConParametros(_missingItemSoundData.Sonido_Articulo_Inexistente, "*", "Sonido_Articulo_Inexistente", "Terminal = @Codigo", Parametros, "", True)
                    _playsMissingItemSound = _missingItemSoundData.Sonido_Articulo_Inexistente.Count > 0
                    _missingItemSound = If(_playsMissingItemSound, _missingItemSoundData.Sonido_Articulo_Inexistente(0), Nothing)

                    ' The activation row must be cached before TextoRebajasActivas runs, because
                    ' that function reads _discountActivationRow.
                    ta.Fill(_discountActivation.Activacion_RebajasTyC, "*", "Activacion_RebajasTyC", "", "Codigo", True)
                    _discountActivationRow = If(_discountActivation.Activacion_RebajasTyC.Count > 0, _discountActivation.Activacion_RebajasTyC(0), Nothing)
                    _discountTermsText = TextoRebajasActivas()

                    ' The second-document settings come from Config_ImpresionSegundoDocumento;
                    ' only the first row by Codigo is kept.
                    ta.Fill(_secondDocumentTable, "*", "Config_ImpresionSegundoDocumento", "", "Codigo", True)
                    _secondDocumentConfig = If(_secondDocumentTable.Rows.Count > 0, CType(_secondDocumentTable.Rows(0), DsImpresionSegundoDocumento.ConfiguracionRow), Nothing)

                    ' The loyalty settings are read whole; only the first row by Codigo counts.
                    ta.Fill(_loyaltyData.Config_Fidelizacion, "*", "Config_Fidelizacion", "", "Codigo", True)
                    _loyaltyConfig = If(_loyaltyData.Config_Fidelizacion.Count > 0, _loyaltyData.Config_Fidelizacion(0), Nothing)
                    _hasLoyalty = _loyaltyConfig IsNot Nothing
                    If _hasLoyalty Then
                        _loyaltyMinimum = CDec(If(IsDBNull(_loyaltyConfig("Puntos_Minimos")), 0D, _loyaltyConfig("Puntos_Minimos")))
                    End If
                End Using
                ' Reached only when every fill above succeeded.
                _isLoaded = True
            Catch ex As Exception
                ' Any exception ends the read at the failing fill. HasPendingSync turns True and
                ' the message goes to TerminalName; fields assigned before the failure keep their
                ' new values.
                _hasPendingSync = True
                _terminalName = ex.Message
            Finally
                ' Runs on success, on failure and on the early return alike.
                _isLoading = False
            End Try
        End SyncLock
    End Sub

    ''' <summary>
    ''' The payment method in the terminal's slot n (Forma_Pago1 to Forma_Pago9), Nothing when the
    ''' slot is empty or the method does not exist.
    ''' </summary>
    Private Function FormaPagoDelTerminal(ByVal n As Integer) As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
        ' The column name is built from n: for example, n = 4 reads "Forma_Pago4". This needs
        ' _terminalSettings, which Leer sets before calling here.
        Dim Valor As Object = _terminalSettings("Forma_Pago" & n)
        ' A null or 0 slot counts as empty.
        If IsDBNull(Valor) OrElse CDec(Valor) = 0 Then Return Nothing
        Return _posParameters.FormasDePago.FindByCodigo(CDec(Valor))
    End Function

    ''' <summary>
    ''' The payment method with that code, Nothing when it does not exist. With Releer the
    ''' payment methods are read again when the code is not among those loaded.
    ''' </summary>
    Public Function ObtenerFormaPago(ByVal Codigo As Decimal, ByVal Releer As Boolean) As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
        ' The method is looked up in memory first.
        Dim Fila As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow = _posParameters.FormasDePago.FindByCodigo(Codigo)
        ' Only a miss with Releer costs a query. The whole FormasDePago table is filled again and
        ' the lookup repeated, so a code the database lacks still returns Nothing, after one query
        ' per call.
        If Fila Is Nothing AndAlso Releer Then
            Using ta As New CapaUtil.zTableAdapter
                ta.Fill(_posParameters.FormasDePago, PaymentMethodSelectFields, PaymentMethodFromClause, "", "FormasDePago.Codigo", True)
            End Using
            Fila = _posParameters.FormasDePago.FindByCodigo(Codigo)
        End If
        Return Fila
    End Function

    Public Function ExisteFormaPago(ByVal Codigo As Decimal, ByVal Releer As Boolean) As Boolean
        ' With Releer True, a code not in memory triggers a full reread of the payment methods.
        Return ObtenerFormaPago(Codigo, Releer) IsNot Nothing
    End Function

    ''' <summary>
    ''' The special kind of a payment method, SinEspecificar when it has none or does not exist.
    ''' </summary>
    Public Function ObtenerTipoFormaPagoEspecial(ByVal Codigo As Decimal, ByVal Releer As Boolean) As CapaUtil.ModTiposTpv.TiposFPEspeciales
        Dim Fila As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow = ObtenerFormaPago(Codigo, Releer)
        ' A missing method, a null type and type 0 all map to SinEspecificar. Any other value is
        ' cast straight to the enum: Tipo_FP 3 gives the member whose value is 3.
        If Fila Is Nothing OrElse Fila.IsNull("Tipo_FP") OrElse Fila.Tipo_FP = 0 Then Return CapaUtil.ModTiposTpv.TiposFPEspeciales.SinEspecificar
        Return CType(Fila.Tipo_FP, CapaUtil.ModTiposTpv.TiposFPEspeciales)
    End Function

    ''' <summary>
    ''' The terminal slot (1 to 10, Forma_Pago1 to Forma_Pago10) that holds the payment method,
    ''' 0 when none does.
    ''' </summary>
    Public Function GetPaymentMethodKey(ByVal Codigo As Decimal) As Integer
        ' Before a successful Leer there is no terminal row, so every code answers 0.
        If _terminalSettings Is Nothing Then Return 0
        ' Slots are scanned in order and the first match wins. For example, Forma_Pago2 = 7 and
        ' Forma_Pago6 = 7 give 2 for code 7. Null slots are skipped, but a slot holding 0 matches
        ' Codigo 0.
        For n As Integer = 1 To 10
            If Not IsDBNull(_terminalSettings("Forma_Pago" & n)) AndAlso CDec(_terminalSettings("Forma_Pago" & n)) = Codigo Then Return n
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Nothing until Leer finds the terminal.
    ''' </summary>
    Public ReadOnly Property TerminalSettings As Global.CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow
        Get
            Return _terminalSettings
        End Get
    End Property

    Public ReadOnly Property TerminalCode As Int32
        Get
            Return _terminalCode
        End Get
    End Property

    ''' <summary>
    ''' True when the configuration could not be read; TerminalName then holds the reason.
    ''' </summary>
    Public ReadOnly Property HasPendingSync As Boolean
        Get
            Return _hasPendingSync
        End Get
    End Property

    ''' <summary>
    ''' Holds the message Leer left when it failed, and "" after a successful read; NombreTerminal
    ''' gives the terminal's description.
    ''' </summary>
    Public ReadOnly Property TerminalName As String
        Get
            Return _terminalName
        End Get
    End Property

    ''' <summary>
    ''' The terminal's description, "" before it is read.
    ''' </summary>
    Public ReadOnly Property NombreTerminal As String
        Get
            ' A null description also gives "".
            If _terminalSettings Is Nothing OrElse _terminalSettings.IsNull("Descripcion") Then Return ""
            Return _terminalSettings.Descripcion
        End Get
    End Property

    ''' <summary>
    ''' The first TerminalesTipoPrecio line cached by Leer, Nothing when there is none.
    ''' </summary>
    Public ReadOnly Property TerminalPriceType As Global.CapaDatos.DsTerminales.TerminalesTipoPrecioRow
        Get
            Return _terminalPriceType
        End Get
    End Property

    ''' <summary>
    ''' Cached by Leer from slot Forma_Pago3; Nothing when the slot is empty or names an unknown
    ''' method.
    ''' </summary>
    Public ReadOnly Property PaymentMethod3 As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
        Get
            Return _paymentMethod3
        End Get
    End Property

    ''' <summary>
    ''' Cached by Leer from slot Forma_Pago9, with the same Nothing cases as the other slots.
    ''' </summary>
    Public ReadOnly Property PaymentMethod9 As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
        Get
            Return _paymentMethod9
        End Get
    End Property

    ''' <summary>
    ''' Requires a Config_Jalterix row whose ActivarJalterix is True.
    ''' </summary>
    Public ReadOnly Property HasJalterix As Boolean
        Get
            Return _hasJalterix
        End Get
    End Property

    ''' <summary>
    ''' The first Config_Jalterix row, Nothing when the table is empty.
    ''' </summary>
    Public ReadOnly Property JalterixConfig As Global.CapaDatos.DsJalterix.Config_JalterixRow
        Get
            Return _jalterixConfig
        End Get
    End Property

    ''' <summary>
    ''' True as soon as any loyalty row exists.
    ''' </summary>
    Public ReadOnly Property HasLoyalty As Boolean
        Get
            Return _hasLoyalty
        End Get
    End Property

    Public ReadOnly Property PlaysMissingItemSound As Boolean
        Get
            Return _playsMissingItemSound
        End Get
    End Property

    ''' <summary>
    ''' The first sound row for this terminal, Nothing when PlaysMissingItemSound is False.
    ''' </summary>
    Public ReadOnly Property MissingItemSound As Global.CapaDatos.DsSonidoArticuloInexistente.Sonido_Articulo_InexistenteRow
        Get
            Return _missingItemSound
        End Get
    End Property

    ''' <summary>
    ''' "1" to "3" names the active sales price, and "" means none is active on the configuration's
    ''' date.
    ''' </summary>
    Public ReadOnly Property DiscountTermsText As String
        Get
            Return _discountTermsText
        End Get
    End Property

    Public ReadOnly Property SecondDocumentIndex As Int32
        Get
            Return _secondDocumentIndex
        End Get
    End Property

    ''' <summary>
    ''' The series text the sale screen last chose for its report.
    ''' </summary>
    Public Property ReportText As String
        Get
            Return _reportText
        End Get
        Set(value As String)
            _reportText = value
        End Set
    End Property

    ''' <summary>
    ''' Euros to one Gibraltar pound, shared by every terminal configuration.
    ''' </summary>
    Public Shared ReadOnly Property SharedAmount As Decimal
        Get
            Return _sharedAmount
        End Get
    End Property

    ''' <summary>
    ''' Only these four DataSets are disposed, and each is checked for Nothing first.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If _posParameters IsNot Nothing Then _posParameters.Dispose()
        If _terminals IsNot Nothing Then _terminals.Dispose()
        If _jalterixData IsNot Nothing Then _jalterixData.Dispose()
        If _loyaltyData IsNot Nothing Then _loyaltyData.Dispose()
    End Sub
#Region "Artículos, perfiles y precios"

    ''' <summary>
    ''' The article of the terminal's article list (Tpv_Articulos), Nothing when it does not exist.
    ''' </summary>
    Public Function ObtenerArticulo(ByVal Codigo As Decimal) As Global.CapaDatos.DsParametrosTpv.Tpv_ArticulosRow
        ' Looks only in the table Leer filled, so it answers Nothing for every code before Leer.
        Return _posParameters.Tpv_Articulos.FindByCodigo(Codigo)
    End Function

    ''' <summary>
    ''' The article as the price profile Perfil sells it (Tpv_ArticulosPerfil), Nothing when the
    ''' profile does not hold it. The profile is read on first use.
    ''' </summary>
    Public Function getRowArticuloPerfil(ByVal Codigo As Decimal, ByVal Perfil As Decimal) As Global.CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow
        ' An unknown profile is loaded first, so the dictionary lookup below never misses.
        If Not _profiles.ContainsKey(Perfil) Then ApplyDocumentCode(Perfil, False)
        ' Nothing when the profile does not hold the article.
        Return _profiles(Perfil).Tpv_ArticulosPerfil.FindByCod_Articulo(Codigo)
    End Function

    ''' <summary>
    ''' Reads the articles of the price profile Perfil; with Releer a profile already read is
    ''' read again.
    ''' </summary>
    Public Sub ApplyDocumentCode(ByVal Perfil As Decimal, ByVal Releer As Boolean)
        ' The check and the store happen under the same lock as Leer, so a profile is queried once
        ' unless Releer is True.
        SyncLock _syncLock
            ' A profile already loaded, with no Releer, needs nothing.
            If _profiles.ContainsKey(Perfil) AndAlso Not Releer Then Return
            ' A reread fills a fresh DataSet. Rows handed out earlier keep pointing at the
            ' previous DataSet and do not see the new values.
            Dim Datos As New DsPerfilesTpv
            Using ta As New CapaUtil.zTableAdapter
                ta.FillConParametros(Datos.Tpv_ArticulosPerfil, "*", "Tpv_ArticulosPerfil", "Perfil = @Perfil",
                                     New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Perfil", Perfil)}, "Cod_Articulo", True)
            End Using
            ' Assignment by key adds or replaces. A profile with no articles is still stored, so
            ' it is not queried again.
            _profiles(Perfil) = Datos
        End SyncLock
    End Sub

    ''' <summary>
    ''' The articles of the price profile Perfil.
    ''' </summary>
    Public Function GetPriceListTable(ByVal Perfil As Decimal) As Global.CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilDataTable
        ' Loads the profile on first use; later calls return the cached table.
        ApplyDocumentCode(Perfil, False)
        Return _profiles(Perfil).Tpv_ArticulosPerfil
    End Function

    ''' <summary>
    ''' A column of the profile's article, or of the article when there is no profile row; Nothing
    ''' when neither holds it.
    ''' </summary>
    Private Shared Function ValorArticulo(ByVal FilaPerfil As DataRow, ByVal ColumnaPerfil As String, ByVal FilaArticulo As DataRow, ByVal ColumnaArticulo As String) As Object
        ' A profile row wins even when its own column is null; the article row is not used as a
        ' fallback then. For example, a profile row with a null PVP2 gives Nothing, so
        ' PrecioArticulo returns 0 rather than the article's PVP2.
        If FilaPerfil IsNot Nothing Then
            Return If(FilaPerfil.IsNull(ColumnaPerfil), Nothing, FilaPerfil(ColumnaPerfil))
        End If
        If FilaArticulo IsNot Nothing Then
            Return If(FilaArticulo.IsNull(ColumnaArticulo), Nothing, FilaArticulo(ColumnaArticulo))
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' The VAT code the article is sold with: the profile's, else the article's.
    ''' </summary>
    Public Function CodigoIvaVenta(ByVal FilaPerfil As Global.CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal FilaArticulo As Global.CapaDatos.DsParametrosTpv.Tpv_ArticulosRow) As Integer
        ' The profile and article tables name the VAT column differently, hence two column names.
        Dim Valor As Object = ValorArticulo(FilaPerfil, "Cod_Iva_Venta", FilaArticulo, "Codigo_IVA_Venta")
        ' 0 when neither row gives a value.
        Return If(Valor Is Nothing, 0, CInt(Valor))
    End Function

    ''' <summary>
    ''' The VAT code of article Codigo in profile Perfil.
    ''' </summary>
    Public Function CodigoIvaArticulo(ByVal Codigo As Decimal, ByVal Perfil As Decimal) As Decimal
        ' The profile row is fetched first, which may load the profile from the database.
        Return CodigoIvaVenta(getRowArticuloPerfil(Codigo, Perfil), ObtenerArticulo(Codigo))
    End Function

    ''' <summary>
    ''' The VAT percentage of article Codigo in profile Perfil.
    ''' </summary>
    Public Function PorcentajeIvaArticulo(ByVal Codigo As Decimal, ByVal Perfil As Decimal) As Decimal
        ' Both tables name the percentage column Iva; 0 when neither row gives a value.
        Dim Valor As Object = ValorArticulo(getRowArticuloPerfil(Codigo, Perfil), "Iva", ObtenerArticulo(Codigo), "Iva")
        Return If(Valor Is Nothing, 0D, CDec(Valor))
    End Function

    ''' <summary>
    ''' The price of article Codigo in tariff Tarifa (1 to 5; any other value reads tariff 1) of
    ''' profile Perfil, else of the article.
    ''' </summary>
    Public Function PrecioArticulo(ByVal Tarifa As Decimal, ByVal Codigo As Decimal, ByVal Perfil As Decimal) As Decimal
        ' Tarifa 3 reads "PVP3"; Tarifa 0 or 7 reads "PVP1". A fractional tariff inside the range
        ' is rounded by CInt: Tarifa 2.5 reads "PVP2", because CInt rounds half to even.
        Dim Columna As String = "PVP" & If(Tarifa >= 1 AndAlso Tarifa <= 5, CInt(Tarifa), 1)
        Dim Valor As Object = ValorArticulo(getRowArticuloPerfil(Codigo, Perfil), Columna, ObtenerArticulo(Codigo), Columna)
        ' 0 when neither row has the price.
        Return If(Valor Is Nothing, 0D, CDec(Valor))
    End Function

    ''' <summary>
    ''' True when the article is sold in proportions (any of proportions 2 to 9 active).
    ''' </summary>
    Public Function SeVendeEnProporciones(ByVal FilaPerfil As Global.CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal FilaArticulo As Global.CapaDatos.DsParametrosTpv.Tpv_ArticulosRow) As Boolean
        ' Proportion 1 is not checked. The profile uses Activar_Proporcion_n and the article
        ' Es_Activar_Proporcion_n, and the first active proportion ends the loop.
        For n As Integer = 2 To 9
            Dim Valor As Object = ValorArticulo(FilaPerfil, "Activar_Proporcion_" & n, FilaArticulo, "Es_Activar_Proporcion_" & n)
            If Valor IsNot Nothing AndAlso CBool(Valor) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' True when the article opens its comments on its own when it is sold.
    ''' </summary>
    Public Function AbreComentariosAlVender(ByVal FilaPerfil As Global.CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal FilaArticulo As Global.CapaDatos.DsParametrosTpv.Tpv_ArticulosRow) As Boolean
        Dim Valor As Object = ValorArticulo(FilaPerfil, "Activar_Coment_Auto", FilaArticulo, "ActivarComentAuto")
        ' A null flag, or no row at all, counts as False.
        Return Valor IsNot Nothing AndAlso CBool(Valor)
    End Function

    ''' <summary>
    ''' The terminal's temporary price of the article, Nothing when it has none.
    ''' </summary>
    Public Function PrecioTemporal(ByVal Codigo As Decimal) As Global.CapaDatos.DsPreciosTemporales.Precios_TemporalesRow
        ' The filter text is built from the code. Only the first matching row is returned.
        For Each Fila As Global.CapaDatos.DsPreciosTemporales.Precios_TemporalesRow In _temporaryPricesData.Precios_Temporales.Select("Articulo = " & CapaUtil.zSQL.Numero(Codigo))
            Return Fila
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The prices of the article's size/colour combination (Articulos_TyC), Nothing when it has
    ''' none.
    ''' </summary>
    Public Function PreciosTallaColor(ByVal TyC As CapaUtil.ModTiposTpv.TallaColorCopa) As Global.CapaDatos.DsParametrosTpv.Tpv_ArticulosTyCPreciosRow
        ' Queried on every call, without caching, for the row that matches the PLU and all three
        ' dimension numbers.
        Dim Tabla As New Global.CapaDatos.DsParametrosTpv.Tpv_ArticulosTyCPreciosDataTable
        Using ta As New CapaUtil.zTableAdapter
            ta.FillConParametros(Tabla, "D1, D2, D3, PVP1, PVP2, PVP3, PVP4, PVP5", "Articulos_TyC",
                                 "Articulo = @Articulo AND D1 = @D1 AND D2 = @D2 AND D3 = @D3",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Articulo", TyC.PLU), New SqlClient.SqlParameter("@D1", TyC.NumD1),
                                                                            New SqlClient.SqlParameter("@D2", TyC.NumD2), New SqlClient.SqlParameter("@D3", TyC.NumD3)},
                                 "", True)
        End Using
        ' Nothing when no row matches; the first row when several do.
        If Tabla.Rows.Count = 0 Then Return Nothing
        Return CType(Tabla.Rows(0), Global.CapaDatos.DsParametrosTpv.Tpv_ArticulosTyCPreciosRow)
    End Function

    ''' <summary>
    ''' Fills the names of the article's size/colour dimensions and the description of each chosen
    ''' value (dimensions whose number is above 0).
    ''' </summary>
    Public Sub RellenarDescripcionesTallaColor(ByRef TyC As CapaUtil.ModTiposTpv.TallaColorCopa)
        ' Index 0 to 2 of these arrays stands for dimensions 1 to 3.
        Dim Numeros() As Decimal = {TyC.NumD1, TyC.NumD2, TyC.NumD3}
        Dim NombresD() As String = {"", "", ""}
        Dim Descripciones() As String = {"", "", ""}
        Using ta As New CapaUtil.zTableAdapter
            ta.MostrarMensajesError = False
            Dim Nombres As New DataTable("Articulos")
            ' The three dimension names come from one query on the article.
            ta.FillConParametros(Nombres, "Nombre_DefinicionTyC_1, Nombre_DefinicionTyC_2, Nombre_DefinicionTyC_3", "Articulos", "Codigo = @Codigo",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", TyC.PLU)})
            For n As Integer = 0 To 2
                ' A dimension numbered 0 or below keeps "" for both its name and its description.
                If Numeros(n) <= 0 Then Continue For
                ' Column n of the name row is dimension n + 1's name, because the select lists
                ' them in that order; a missing article or a null name leaves "".
                If Nombres.Rows.Count > 0 AndAlso Not IsDBNull(Nombres.Rows(0)(n)) Then NombresD(n) = CStr(Nombres.Rows(0)(n))
                ' NumD is 1-based while the arrays are 0-based: n = 1 asks for dimension 2 with
                ' IdLinea = TyC.NumD2.
                Dim Descripcion As Object = ta.EjecutarEscalarConParametros("SELECT Descripcion FROM Articulos_TyC_Definicion WHERE Codigo = @Codigo AND NumD = @NumD AND IdLinea = @IdLinea",
                                                                            New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", TyC.PLU), New SqlClient.SqlParameter("@NumD", n + 1),
                                                                                                                       New SqlClient.SqlParameter("@IdLinea", Numeros(n))})
                If Descripcion IsNot Nothing AndAlso Not IsDBNull(Descripcion) Then Descripciones(n) = CStr(Descripcion)
            Next
        End Using
        ' All six texts are written back through the ByRef parameter. Dimensions that were skipped
        ' get "", replacing whatever they held before.
        TyC.NombreD1 = NombresD(0) : TyC.DescripcionD1 = Descripciones(0)
        TyC.NombreD2 = NombresD(1) : TyC.DescripcionD2 = Descripciones(1)
        TyC.NombreD3 = NombresD(2) : TyC.DescripcionD3 = Descripciones(2)
    End Sub

    ''' <summary>
    ''' True when the profile's article has a shop offer on Fecha; Oferta then holds it.
    ''' </summary>
    Public Shared Function TieneOfertaPerfil(ByVal FilaPerfil As Global.CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal Fecha As Date, ByRef Oferta As CapaUtil.ModTiposTpv.OfertaTda) As Boolean
        ' Shares LeerOferta with TieneOfertaArticulo; a Nothing row gives False.
        Return LeerOferta(FilaPerfil, Fecha, Oferta)
    End Function

    ''' <summary>
    ''' True when the article has a shop offer on Fecha; Oferta then holds it.
    ''' </summary>
    Public Shared Function TieneOfertaArticulo(ByVal FilaArticulo As Global.CapaDatos.DsParametrosTpv.Tpv_ArticulosRow, ByVal Fecha As Date, ByRef Oferta As CapaUtil.ModTiposTpv.OfertaTda) As Boolean
        Return LeerOferta(FilaArticulo, Fecha, Oferta)
    End Function

    ''' <summary>
    ''' Reads the offer columns both article rows share. An offer is active when its type is not 0
    ''' and Fecha falls within its dates (the minimum date means no limit).
    ''' </summary>
    Private Shared Function LeerOferta(ByVal Fila As DataRow, ByVal Fecha As Date, ByRef Oferta As CapaUtil.ModTiposTpv.OfertaTda) As Boolean
        ' Oferta is reset first, so a False answer always leaves it at its default value.
        Oferta = Nothing
        If Fila Is Nothing Then Return False
        ' N reads any offer column as a Decimal, treating null as 0.
        Dim N As Func(Of String, Decimal) = Function(c) If(Fila.IsNull(c), 0D, CDec(Fila(c)))
        Dim Tipo As Decimal = N("Tipo_Oferta_Activa")
        ' Type 0 means no active offer, whatever the dates say.
        If Tipo = 0 Then Return False
        ' A null start or end date becomes FechaMinima, which the checks below read as no limit on
        ' that side.
        Dim Desde As Date = If(Fila.IsNull("Fecha_Inicial_Oferta"), CapaUtil.zSQL.FechaMinima, CDate(Fila("Fecha_Inicial_Oferta")))
        Dim Hasta As Date = If(Fila.IsNull("Fecha_Final_Oferta"), CapaUtil.zSQL.FechaMinima, CDate(Fila("Fecha_Final_Oferta")))
        ' Only the date part is compared and both ends are inclusive, so an offer ending on day D
        ' still applies at any hour of day D.
        If Desde <> CapaUtil.zSQL.FechaMinima AndAlso Fecha.Date < Desde.Date Then Return False
        If Hasta <> CapaUtil.zSQL.FechaMinima AndAlso Fecha.Date > Hasta.Date Then Return False
        ' Article rows carry Codigo and profile rows Cod_Articulo; the column the table has
        ' decides which one gives the PLU.
        Oferta.Plu = If(Fila.Table.Columns.Contains("Codigo"), N("Codigo"), N("Cod_Articulo"))
        ' The type goes through Integer to become the enum member with that value.
        Oferta.Tipo = CType(CInt(Tipo), CapaUtil.ModTiposTpv.TiposOfertaTDA)
        ' All five offer blocks are copied whatever the type; only Tipo tells the caller which
        ' block applies.
        Oferta.PrecioDto.Precio = N("Oferta1_Precio")
        Oferta.PrecioDto.Descuento = N("Oferta1_Dto")
        Oferta.Regalo.CadaXUds = N("Oferta2_Cada_x_Uds")
        Oferta.Regalo.UdsRegalo = N("Oferta2_x_Uds_Regalo")
        Oferta.Regalo.PluRegalo = N("Oferta2_Plu_Regalo")
        Oferta.Regalo.DepartamentoRegalo = N("Oferta2_Dep_Regalo")
        Oferta.Regalo.DescripRegalo = If(Fila.IsNull("Oferta2_Descrip_Regalo"), "", CStr(Fila("Oferta2_Descrip_Regalo")))
        Oferta.SegundasUds.PrimerasXUds = N("Oferta3_Primeras_x_Uds")
        Oferta.SegundasUds.TipoPrecioPrimeras = N("Oferta3_TipoPrecio_Primeras")
        Oferta.SegundasUds.PrecioPrimeras = N("Oferta3_Precio_Primeras")
        Oferta.SegundasUds.SiguientesXUds = N("Oferta3_Siguientes_x_Uds")
        Oferta.SegundasUds.PrecioSiguientes = N("Oferta3_Precio_Siguientes")
        Oferta.Conjunto.CadaXUds = N("Oferta4_Cada_x_Uds")
        Oferta.Conjunto.Precio = N("Oferta4_Precio")
        Oferta.PrecioCantidad.DesdeXUds_1 = N("Oferta5_Desde_x_Uds_1") : Oferta.PrecioCantidad.HastaXUds_1 = N("Oferta5_Hasta_x_Uds_1")
        Oferta.PrecioCantidad.PrecioXUds_1 = N("Oferta5_Precio_1") : Oferta.PrecioCantidad.DtoXUds_1 = N("Oferta5_Descuento_1")
        Oferta.PrecioCantidad.DesdeXUds_2 = N("Oferta5_Desde_x_Uds_2") : Oferta.PrecioCantidad.HastaXUds_2 = N("Oferta5_Hasta_x_Uds_2")
        Oferta.PrecioCantidad.PrecioXUds_2 = N("Oferta5_Precio_2") : Oferta.PrecioCantidad.DtoXUds_2 = N("Oferta5_Descuento_2")
        Oferta.PrecioCantidad.DesdeXUds_3 = N("Oferta5_Desde_x_Uds_3") : Oferta.PrecioCantidad.HastaXUds_3 = N("Oferta5_Hasta_x_Uds_3")
        Oferta.PrecioCantidad.PrecioXUds_3 = N("Oferta5_Precio_3") : Oferta.PrecioCantidad.DtoXUds_3 = N("Oferta5_Descuento_3")
        Oferta.PrecioCantidad.DesdeXUds_4 = N("Oferta5_Desde_x_Uds_4") : Oferta.PrecioCantidad.HastaXUds_4 = N("Oferta5_Hasta_x_Uds_4")
        Oferta.PrecioCantidad.PrecioXUds_4 = N("Oferta5_Precio_4") : Oferta.PrecioCantidad.DtoXUds_4 = N("Oferta5_Descuento_4")
        ' A null prefix gives "".
        Oferta.TextoOfertaEnDescripcion = If(Fila.IsNull("Prefijo_Texto_Oferta"), "", CStr(Fila("Prefijo_Texto_Oferta")))
        Return True
    End Function

    ''' <summary>
    ''' True when the customer buys at agreed article prices.
    ''' </summary>
    Public Function IsManualPricing(ByVal Cliente As Decimal) As Boolean
        ' Customer 0 is answered False without a query.
        If Cliente = 0 Then Return False
        Using ta As New CapaUtil.zTableAdapter
            Dim Cuantos As Object = ta.EjecutarEscalarConParametros("SELECT COUNT(*) FROM Clientes_PreciosPactadosArticulos WHERE Codigo = @Codigo",
                                                                    New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Cliente)})
            ' A null or DBNull count also answers False.
            Return Cuantos IsNot Nothing AndAlso Not IsDBNull(Cuantos) AndAlso CInt(Cuantos) > 0
        End Using
    End Function

    ''' <summary>
    ''' The sales (rebajas) price active on the configuration's date ("1" to "3"), "" when none is:
    ''' activation level 2 to 4 selects sale price 1 to 3 until its limit date.
    ''' </summary>
    Private Function TextoRebajasActivas() As String
        ' No activation row, or a null level, means no sales.
        If _discountActivationRow Is Nothing OrElse _discountActivationRow.IsNull("Activar_Rebajas") Then Return ""
        Dim Nivel As Decimal = _discountActivationRow.Activar_Rebajas
        ' Only levels 2 to 4 choose a sales price; 0, 1 or 5 give "".
        If Nivel < 2 OrElse Nivel > 4 Then Return ""
        ' A null or FechaMinima limit means no limit. Otherwise the date parts are compared, so
        ' the limit day itself still counts.
        If Not _discountActivationRow.IsNull("Fecha_Limite_Rebajas") AndAlso _discountActivationRow.Fecha_Limite_Rebajas <> CapaUtil.zSQL.FechaMinima AndAlso
           _loadDate.Date > _discountActivationRow.Fecha_Limite_Rebajas.Date Then Return ""
        ' Level minus one: for example, Activar_Rebajas 3 with no limit gives "2".
        Return CStr(Nivel - 1)
    End Function

#End Region

#Region "Salones"

    ''' <summary>
    ''' The salons the terminal works with, by position: every salon when it works with all of
    ''' them, else its usable salons 1 to 5. Salones is filled on first use.
    ''' </summary>
    Private Sub LeerSalonesUtilizables(ByVal Salones As Dictionary(Of Integer, Decimal))
        ' A non-empty dictionary counts as already read, so the caller's dictionary is filled only
        ' once. Before Leer finds the terminal it stays empty.
        If Salones.Count > 0 OrElse _terminalSettings Is Nothing Then Return
        Dim Posicion As Integer = 0
        ' Working with all salons takes every Salones row in code order, numbered from position 1.
        If Not _terminalSettings.IsNull("Trabajar_ConTodosLosSalones") AndAlso _terminalSettings.Trabajar_ConTodosLosSalones Then
            For Each Salon As Global.CapaDatos.DsSalones.SalonesRow In _rooms.Salones.Select("", "Codigo")
                Posicion += 1
                Salones(Posicion) = Salon.Codigo
            Next
            Return
        End If
        ' Null, zero and repeated codes are skipped, so positions stay consecutive. For example,
        ' usable salons 4, 0, 4, 7 and null give {1:4, 2:7}.
        For n As Integer = 1 To 5
            Dim Valor As Object = _terminalSettings("Salon_Utilizable" & n)
            If Not IsDBNull(Valor) AndAlso CDec(Valor) <> 0 AndAlso Not Salones.ContainsValue(CDec(Valor)) Then
                Posicion += 1
                Salones(Posicion) = CDec(Valor)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The terminal's salons that exist (Salones rows).
    ''' </summary>
    Public Function SalonesExistentes(ByVal Salones As Dictionary(Of Integer, Decimal)) As DataTable
        LeerSalonesUtilizables(Salones)
        ' Clone copies only the structure; the matching rows are then imported one by one.
        Dim Tabla As DataTable = _rooms.Salones.Clone
        For Each Codigo As Decimal In Salones.Values
            Dim Fila As Global.CapaDatos.DsSalones.SalonesRow = _rooms.Salones.FindByCodigo(Codigo)
            ' A code with no Salones row is left out.
            If Fila IsNot Nothing Then Tabla.ImportRow(Fila)
        Next
        Return Tabla
    End Function

    ''' <summary>
    ''' When the terminal works with one salon only, Salon takes it and the answer is True.
    ''' </summary>
    Public Function TrabajaConUnSoloSalon(ByRef Salon As Integer, ByVal Salones As Dictionary(Of Integer, Decimal)) As Boolean
        Dim Tabla As DataTable = SalonesExistentes(Salones)
        ' Zero salons, or more than one, answer False and leave Salon as it was.
        If Tabla.Rows.Count <> 1 Then Return False
        Salon = CInt(Tabla.Rows(0)("Codigo"))
        Return True
    End Function

    ''' <summary>
    ''' The terminal's salons whose tables include Mesa.
    ''' </summary>
    Public Function SalonesConMesa(ByVal Salones As Dictionary(Of Integer, Decimal), ByVal Mesa As Integer) As DataTable
        Dim Tabla As DataTable = SalonesExistentes(Salones)
        ' Select() returns an array, so deleting rows inside the loop is allowed; AcceptChanges
        ' then removes the deleted rows.
        For Each Fila As DataRow In Tabla.Select()
            ' A null first or last table counts as 0, so a salon with both null only keeps Mesa 0.
            Dim Inicial As Decimal = If(IsDBNull(Fila("Mesa_Inicial")), 0D, CDec(Fila("Mesa_Inicial")))
            Dim Final As Decimal = If(IsDBNull(Fila("Mesa_Final")), 0D, CDec(Fila("Mesa_Final")))
            ' Both ends are inclusive: with tables 10 to 20, Mesa 20 stays and Mesa 21 is removed.
            If Mesa < Inicial OrElse Mesa > Final Then Fila.Delete()
        Next
        Tabla.AcceptChanges()
        Return Tabla
    End Function

    ''' <summary>
    ''' The terminal's default salon, else its first salon, 0 when it has none.
    ''' </summary>
    Public Function SalonPorDefecto(ByVal Salones As Dictionary(Of Integer, Decimal)) As Integer
        ' A non-zero Salon_Defecto is returned without consulting Salones.
        If _terminalSettings IsNot Nothing AndAlso Not _terminalSettings.IsNull("Salon_Defecto") AndAlso _terminalSettings.Salon_Defecto <> 0 Then Return CInt(_terminalSettings.Salon_Defecto)
        Dim Tabla As DataTable = SalonesExistentes(Salones)
        ' Otherwise the first row of the existing salons is used, and 0 when there is none.
        Return If(Tabla.Rows.Count > 0, CInt(Tabla.Rows(0)("Codigo")), 0)
    End Function

    ''' <summary>
    ''' True when the terminal works with more than one salon.
    ''' </summary>
    Public Function TrabajaConVariosSalones() As Boolean
        ' A fresh dictionary each call rebuilds the salon list every time and keeps nothing.
        Return SalonesExistentes(New Dictionary(Of Integer, Decimal)).Rows.Count > 1
    End Function

    ''' <summary>
    ''' The salon when it exists and the terminal works with it, else Nothing.
    ''' </summary>
    Public Function ObtenerSalon(ByVal Salon As Integer, ByVal Salones As Dictionary(Of Integer, Decimal)) As Global.CapaDatos.DsSalones.SalonesRow
        LeerSalonesUtilizables(Salones)
        ' A salon outside the terminal's list answers Nothing even when the salon exists.
        If Not Salones.ContainsValue(Salon) Then Return Nothing
        Return _rooms.Salones.FindByCodigo(Salon)
    End Function

    ''' <summary>
    ''' The salon's surcharge, 0 when it has none.
    ''' </summary>
    Public Function RecargoSalon(ByVal Salon As Decimal) As Decimal
        Dim Fila As Global.CapaDatos.DsSalones.SalonesRow = _rooms.Salones.FindByCodigo(Salon)
        ' A missing salon or a null surcharge gives 0.
        If Fila Is Nothing OrElse Fila.IsNull("Recargo") Then Return 0D
        Return Fila.Recargo
    End Function

    ''' <summary>
    ''' The salon's price type, Nothing when it has none.
    ''' </summary>
    Public Function GetRoomPriceType(ByVal Salon As Decimal) As Global.CapaDatos.DsSalones.SalonesTipoPrecioRow
        ' Lines are sorted by Linea and the first one is returned.
        For Each Fila As Global.CapaDatos.DsSalones.SalonesTipoPrecioRow In _rooms.SalonesTipoPrecio.Select("Codigo = " & CapaUtil.zSQL.Numero(Salon), "Linea")
            Return Fila
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The working system: the terminal's (Sistema_Accesos); a handheld works on tables.
    ''' </summary>
    Public Function SistemaDeTrabajo(ByVal EsHandy As Boolean) As CapaUtil.ModTiposTpv.SistemasDeTrabajo
        ' A handheld always answers SoloMesas, whatever the terminal row says.
        If EsHandy Then Return CapaUtil.ModTiposTpv.SistemasDeTrabajo.SoloMesas
        ' A missing row, a null value or 0 gives BarraMesas.
        If _terminalSettings Is Nothing OrElse _terminalSettings.IsNull("Sistema_Accesos") OrElse CDec(_terminalSettings("Sistema_Accesos")) = 0 Then Return CapaUtil.ModTiposTpv.SistemasDeTrabajo.BarraMesas
        ' Any other value is cast through Short: Sistema_Accesos 2 becomes the member whose value
        ' is 2.
        Return CType(CShort(_terminalSettings("Sistema_Accesos")), CapaUtil.ModTiposTpv.SistemasDeTrabajo)
    End Function

#End Region

#Region "Formas de pago, series y otros datos del terminal"

    ''' <summary>
    ''' Holds the amount last passed to GuardarEfectivoInicial.
    ''' </summary>
    Dim _initialCash As Decimal

    ''' <summary>
    ''' Keeps the initial cash of the session.
    ''' </summary>
    Public Sub GuardarEfectivoInicial(ByVal Importe As Decimal)
        _initialCash = Importe
    End Sub

    ''' <summary>
    ''' The cash payment method (code 1).
    ''' </summary>
    Public ReadOnly Property FormaPagoEfectivo As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
        Get
            ' Releer is True, so when code 1 is not in memory each access rereads all payment
            ' methods.
            Return ObtenerFormaPago(1, True)
        End Get
    End Property

    ''' <summary>
    ''' The terminal's first payment method, else cash.
    ''' </summary>
    Public ReadOnly Property FormaPagoPorDefecto As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
        Get
            ' Slot 1's cached row when there is one; otherwise the cash lookup, which may query.
            Return If(_paymentMethod1, FormaPagoEfectivo)
        End Get
    End Property

    ''' <summary>
    ''' True for a payment method that takes cash and opens the drawer: one that gives change, may
    ''' open the drawer and is plain or auxiliary cash.
    ''' </summary>
    Public Function EsFormaPagoEfectivo(ByVal Codigo As Decimal) As Boolean
        ' A missing method is not cash.
        Dim Fila As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow = ObtenerFormaPago(Codigo, True)
        If Fila Is Nothing Then Return False
        ' The checks run in order: a method that gives no change, or one that may not open the
        ' drawer, is ruled out before its type is read. For example, FP_SinCambio null,
        ' NoAbrirCajon False and Tipo_FP 0 give True.
        If Not Fila.IsNull("FP_SinCambio") AndAlso Fila.FP_SinCambio Then Return False
        If Not Fila.IsNull("NoAbrirCajon") AndAlso Fila.NoAbrirCajon Then Return False
        ' False here avoids a second reread, since the method was just loaded above.
        Dim Tipo As CapaUtil.ModTiposTpv.TiposFPEspeciales = ObtenerTipoFormaPagoEspecial(Codigo, False)
        Return Tipo = CapaUtil.ModTiposTpv.TiposFPEspeciales.SinEspecificar OrElse Tipo = CapaUtil.ModTiposTpv.TiposFPEspeciales.EfectivoAuxiliar
    End Function

    ''' <summary>
    ''' The codes of the payment methods whose amounts count for the cashier notices.
    ''' </summary>
    Public Function ObtenerFormasPagoAviso() As List(Of Decimal)
        Dim Codigos As New List(Of Decimal)
        ' Looks only at the methods already in memory, so the list is empty before Leer.
        For Each Fila As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow In _posParameters.FormasDePago.Select("Sumar_Importe_Aviso_Caja = True")
            Codigos.Add(Fila.Codigo)
        Next
        Return Codigos
    End Function

    ''' <summary>
    ''' The terminal's payment methods (slots 1 to 10) to choose from; cash (code 1) only when the
    ''' totals were printed.
    ''' </summary>
    Public Function ObtenerFormasPagoTerminal(ByVal Detalle As ReportTotals.ReportTotalsDetail) As Global.CapaDatos.DsParametrosTpv.FormasDePagoDataTable
        ' A new table is returned, and ImportRow copies the rows into it, so changes to the result
        ' do not touch the cached methods.
        Dim Tabla As New Global.CapaDatos.DsParametrosTpv.FormasDePagoDataTable
        If _terminalSettings Is Nothing Then Return Tabla
        For n As Integer = 1 To 10
            Dim Valor As Object = _terminalSettings("Forma_Pago" & n)
            If IsDBNull(Valor) OrElse CDec(Valor) = 0 Then Continue For
            ' Code 1 is left out unless Detalle exists and its _isPrinted is True.
            If CDec(Valor) = 1 AndAlso (Detalle Is Nothing OrElse Not Detalle._isPrinted) Then Continue For
            Dim Fila As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow = ObtenerFormaPago(CDec(Valor), False)
            ' Unknown codes and repeated codes are dropped. For example, slots 1, 3, 1 and 8 with
            ' totals not printed give methods 3 and 8.
            If Fila IsNot Nothing AndAlso Tabla.FindByCodigo(Fila.Codigo) Is Nothing Then Tabla.ImportRow(Fila)
        Next
        Return Tabla
    End Function

    ''' <summary>
    ''' The terminal's direct payment mode (Pago_Directo).
    ''' </summary>
    Public ReadOnly Property ModoPagosDirectos As CapaUtil.ModTiposTpv.PagosDirectos
        Get
            ' No terminal row, or a null Pago_Directo, gives the enum member with value 0.
            If _terminalSettings Is Nothing OrElse _terminalSettings.IsNull("Pago_Directo") Then Return CType(0, CapaUtil.ModTiposTpv.PagosDirectos)
            Return CType(CShort(_terminalSettings.Pago_Directo), CapaUtil.ModTiposTpv.PagosDirectos)
        End Get
    End Property

    ''' <summary>
    ''' The external table being charged and the series its payments go to.
    ''' </summary>
    Public Property MesaExternaId As Decimal
    ''' <summary>
    ''' Starts as "" so callers never read Nothing before it is set.
    ''' </summary>
    Public Property MesaExternaSerieAAsignarPagos As String = ""

    ''' <summary>
    ''' True when the delivery-note series exists.
    ''' </summary>
    Public Function ExisteSerieAlbaranes(ByVal Serie As String) As Boolean
        ' Looks only at the series Leer loaded.
        Return _series.Series.FindBySerie(Serie) IsNot Nothing
    End Function

    ''' <summary>
    ''' True when the terminal makes delivery notes: it has a delivery-note series.
    ''' </summary>
    Public ReadOnly Property GestionAlbaranesActiva As Boolean
        Get
            ' A series made only of spaces counts as no series.
            Return _terminalSettings IsNot Nothing AndAlso Not _terminalSettings.IsNull("Serie_Albaranes") AndAlso _terminalSettings.Serie_Albaranes.Trim <> ""
        End Get
    End Property

    ''' <summary>
    ''' True when the series takes no delivery notes, so its sales must be invoiced.
    ''' </summary>
    Public Function SerieRequiereFacturar(ByVal Serie As String) As Boolean
        Dim Fila As Global.CapaDatos.DsSeries.SeriesRow = _series.Series.FindBySerie(Serie)
        ' An unknown series, or a null flag, answers False.
        Return Fila IsNot Nothing AndAlso Not Fila.IsNull("Serie_Bloqueada_Para_Albaranes_Venta") AndAlso Fila.Serie_Bloqueada_Para_Albaranes_Venta
    End Function

    ''' <summary>
    ''' True when the second document is printed for the sale: it is active, the sale reaches its
    ''' amount and Hora falls within its hours.
    ''' </summary>
    Public Function DebeImprimirVale(ByVal Documento As DocumentoVenta, ByVal Hora As Date) As Boolean
        ' No configuration row, a null Activar or a False Activar means no second document.
        If _secondDocumentConfig Is Nothing OrElse _secondDocumentConfig.IsNull("Activar") OrElse Not _secondDocumentConfig.Activar Then Return False
        ' A null Importe sets no minimum. Otherwise a total with tip below it rules the document
        ' out; a total equal to it passes.
        If Not _secondDocumentConfig.IsNull("Importe") AndAlso Documento.Cabecera.Total_Con_Propina < _secondDocumentConfig.Importe Then Return False
        ' Hours limit the document only when both ends are set, and only the time of day is
        ' compared, inclusively: with 12:00 to 16:00, 16:00 passes and 16:01 does not.
        If Not _secondDocumentConfig.IsNull("HoraIni") AndAlso Not _secondDocumentConfig.IsNull("HoraFin") Then
            Dim Momento As TimeSpan = Hora.TimeOfDay
            If Momento < _secondDocumentConfig.HoraIni.TimeOfDay OrElse Momento > _secondDocumentConfig.HoraFin.TimeOfDay Then Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The public relations person, Nothing when the code does not exist.
    ''' </summary>
    Public Function ObtenerRelacionPublica(ByVal Codigo As Decimal) As Global.CapaDatos.DsRelacionesPublicas.Relaciones_PublicasRow
        Dim Fila As Global.CapaDatos.DsRelacionesPublicas.Relaciones_PublicasRow = _publicRelations.Relaciones_Publicas.FindByCodigo(Codigo)
        ' Code 0 never queries. Any other code not in memory is fetched and added to the cached
        ' table, so the next call finds it in memory.
        If Fila Is Nothing AndAlso Codigo <> 0 Then
            Using ta As New CapaUtil.zTableAdapter
                ta.FillConParametros(_publicRelations.Relaciones_Publicas, "*", "Relaciones_Publicas", "Codigo = @Codigo",
                                     New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)}, "", True, False)
            End Using
            Fila = _publicRelations.Relaciones_Publicas.FindByCodigo(Codigo)
        End If
        Return Fila
    End Function

    ''' <summary>
    ''' The terminal's auxiliary (kitchen) printer in position Impresora, Nothing when it has none.
    ''' A handheld takes a salon's configuration when the terminal says so.
    ''' </summary>
    Public Function ObtenerImpresoraAuxiliar(ByVal Impresora As Integer, ByVal Terminal As Decimal, ByVal EsHandy As Boolean) As Global.CapaDatos.DsTerminales.Terminales_Impresoras_AuxiliaresRow
        Dim Tabla As New Global.CapaDatos.DsTerminales.Terminales_Impresoras_AuxiliaresDataTable
        Using ta As New CapaUtil.zTableAdapter
            ' Reads every line of the given terminal at that position, ordered by Salon. The
            ' Terminal argument is used as given and need not be this configuration's code.
            ta.FillConParametros(Tabla, "*", "Terminales_Impresoras_Auxiliares", "Codigo = @Codigo AND Linea = @Linea",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Terminal), New SqlClient.SqlParameter("@Linea", Impresora)}, "Salon", True)
        End Using
        ' True only for a handheld whose terminal row turns on
        ' Utilizar_Conf_ImpAux_DeSalones_Para_Handys.
        Dim SalonesParaHandy As Boolean = EsHandy AndAlso _terminalSettings IsNot Nothing AndAlso Not _terminalSettings.IsNull("Utilizar_Conf_ImpAux_DeSalones_Para_Handys") AndAlso
                                          _terminalSettings.Utilizar_Conf_ImpAux_DeSalones_Para_Handys
        For Each Fila As Global.CapaDatos.DsTerminales.Terminales_Impresoras_AuxiliaresRow In Tabla.Select("", "Salon")
            ' With that option the first row bound to a salon (non-zero Salon) is taken; without
            ' it, the first row with a null or 0 salon. For example, rows for salons 0 and 3 give
            ' the salon-3 row to such a handheld and the salon-0 row otherwise.
            If SalonesParaHandy = (Not Fila.IsNull("Salon") AndAlso Fila.Salon <> 0) Then Return Fila
        Next
        ' When no row fits, the first row is the fallback, and Nothing when there are no rows at
        ' all.
        Return If(Tabla.Count > 0, Tabla(0), Nothing)
    End Function

#End Region

    ''' <summary>
    ''' The payment gateway type of the payment method as text, "" when it goes through none.
    ''' </summary>
    Public Function GetSerializedPayment(ByVal Codigo As Decimal) As String
        ' Releer is True, so an unknown code rereads the payment methods before answering.
        Dim Fila As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow = ObtenerFormaPago(Codigo, True)
        ' A missing method, a null gateway type or type 0 all give "".
        If Fila Is Nothing OrElse Fila.IsNull("Tipo_Pasarela") OrElse CDec(Fila("Tipo_Pasarela")) = 0 Then Return ""
        ' The invariant culture keeps the text free of local separators: 2 gives "2" and 2.5 gives
        ' "2.5".
        Return CDec(Fila("Tipo_Pasarela")).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

End Class
