Imports System.ComponentModel
Imports CapaDatos
Imports CapaDatos_Stocks

<DefaultProperty("HayError")>
Partial Public Class PosTerminalConfig
    Implements IDisposable
    Dim _hasPendingSync As Boolean
    Dim _isLoaded As Boolean
    Dim _isLoading As Boolean
    Dim _localCode As Decimal
    ''' <summary>
    ''' Holds DateTime.MinValue until it is assigned.
    ''' </summary>
    Dim _loadDate As DateTime
    Dim _terminalCode As Int32
    ''' <summary>
    ''' Global. resolves CapaDatos from the root namespace, so a nested namespace with the same name
    ''' cannot shadow it.
    ''' </summary>
    Dim _posParameters As Global.CapaDatos.DsParametrosTpv
    ''' <summary>
    ''' Decimal keys compare by value, so 1 and 1.0 find the same entry. Adding a key that is
    ''' already present throws.
    ''' </summary>
    Dim _profiles As Dictionary(Of Decimal, DsPerfilesTpv)
    Dim _commentProfiles As Dictionary(Of Decimal, DsPerfilesComentariosTpv)
    Dim _terminals As DsTerminales
    Dim _printers As DsImpresoras
    ''' <summary>
    ''' ReadOnly fixes the reference once construction ends; the dataset it points to can still be
    ''' filled or changed.
    ''' </summary>
    ReadOnly _waiters As DsCamareros
    ReadOnly _rooms As DsSalones
    ReadOnly _hotelTransferData As DsConfig_TraspasoHotel
    ReadOnly _missingItemSoundData As DsSonidoArticuloInexistente
    ReadOnly _sdoData As DsConfigSDO
    ReadOnly _deliveryPeople As DsRepartidores
    ReadOnly _loyaltyData As DsConfigFidelizacion
    Dim _auxiliaryTable As DataTable
    ReadOnly _series As DsSeries
    ReadOnly _publicRelations As DsRelacionesPublicas
    ReadOnly _temporaryPricesData As DsPreciosTemporales
    ReadOnly _mobileTopUpData As DsConfigRecargasMovil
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
    ''' Several columns are renamed with AS: Sistema_Acsesos becomes Sistema_Accesos,
    ''' Disenyo_Entradas becomes Diseno_Entradas, Lunes_HoraInicial becomes Lunes_HoraIni_NoMenores,
    ''' and so on. Anything that reads the result by column name sees the alias, not the table
    ''' column, so changing an alias renames the result column. The list only works together with
    ''' TerminalFromClause, which supplies the Locales, Series, AlmacenTerm and AlmacenExt tables
    ''' named here. The last field has no trailing comma, so a field appended at the end needs one
    ''' before it.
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
    ''' Every join is LEFT OUTER, so the terminal row is still returned when its local, series or
    ''' warehouses are missing. The columns taken from those tables then come back as DBNull rather
    ''' than the row being dropped. Almacenes is joined twice, under the aliases AlmacenTerm and
    ''' AlmacenExt, so the output warehouse and the external-orders warehouse each get their own
    ''' description. These aliases and table names must match the ones used in TerminalSelectFields.
    ''' </summary>
    Const TerminalFromClause As String =
        "Terminales LEFT OUTER JOIN " & vbCrLf &
        "Locales ON Terminales.Codigo_Local = Locales.Codigo LEFT OUTER JOIN " & vbCrLf &
        "Series ON Terminales.Serie_Albaranes = Series.Serie LEFT OUTER JOIN " & vbCrLf &
        "Almacenes AS AlmacenTerm ON Terminales.Almacen_Salida = AlmacenTerm.Codigo LEFT OUTER JOIN " & vbCrLf &
        "Almacenes AS AlmacenExt ON Terminales.Almacen_Salida_Comandas_Externas = AlmacenExt.Codigo"
    Dim _terminalSettings As Global.CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow
    Dim _defaultRoomCode As Int32
    Dim _printsLabels As Boolean
    Dim _usesKitchenDisplay As Boolean
    Dim _terminalPriceType As Global.CapaDatos.DsTerminales.TerminalesTipoPrecioRow
    Dim _happyHourRow As Global.CapaDatos.DsTerminales.Terminales_HoraFelizRow
    ''' <summary>
    ''' SyncLock throws ArgumentNullException on Nothing, so this must hold an object before any
    ''' SyncLock uses it. Every lock guarding this instance's state must use this same object.
    ''' </summary>
    Dim _syncLock As Object
    Dim _allowsDiscounts As Boolean
    Dim _allowsGifts As Boolean
    ''' <summary>
    ''' TicketFactura, NumeroEnTerminal and OrdenEnPantalla are returned as the literal 0 for every
    ''' row and are not read from FormasDePago. COALESCE turns the destination columns into 0 when a
    ''' method has no matching destination row. So 0 in FormaPago_Destino or Tipo_FP_Destino means
    ''' no destination was found. The padding spaces after each line break end up in the query text
    ''' but do not change its meaning.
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
    ''' FormasDePago is joined to itself, and the FormasDePago_Destino alias must match the one used
    ''' in PaymentMethodSelectFields. With LEFT OUTER, every payment method is returned, including
    ''' those whose FormaPago_Destino points at no row. SQL keywords ignore case, so "Join" is the
    ''' same as "JOIN".
    ''' </summary>
    Const PaymentMethodFromClause As String =
        "FormasDePago LEFT OUTER Join  " & vbCrLf &
        "                                             FormasDePago AS FormasDePago_Destino ON " & vbCrLf &
        "                                             FormasDePago.FormaPago_Destino = FormasDePago_Destino.Codigo"
    ''' <summary>
    ''' Shared, so there is one value for all instances of this class, not one per terminal
    ''' configuration.
    ''' </summary>
    Shared _sharedFlag As Boolean
    Shared _sharedAmount As Decimal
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
    Dim _playsMissingItemSound As Boolean
    Dim _missingItemSound As Global.CapaDatos.DsSonidoArticuloInexistente.Sonido_Articulo_InexistenteRow
    Dim _showsLoyaltyPrompt As Boolean
    Dim _hasLoyalty As Boolean
    Dim _loyaltyConfig As Global.CapaDatos.DsConfigFidelizacion.Config_FidelizacionRow
    Dim _loyaltyMinimum As Decimal
    Dim _loyaltyMaximum As Decimal
    Dim _sdoConfig As Global.CapaDatos.DsConfigSDO.ConfigSDORow
    Dim _pendingTable As System.Data.DataTable
    ''' <summary>
    ''' The default string comparer is ordinal and case-sensitive, so keys that differ only in case
    ''' are separate entries.
    ''' </summary>
    Dim _optionCache As Dictionary(Of String, Boolean)
    Dim _secondaryTable As System.Data.DataTable
    Dim _mobileTopUpConfig As Global.CapaDatos.DsConfigRecargasMovil.Config_RecargasMovilRow
    Dim _hasMobileTopUp As Boolean
    Dim _articleRow As Global.CapaDatos.DsParametrosTpv.Tpv_ArticulosRow
    Dim _discountTermsTable As DataTable
    Dim _discountActivationRow As Global.CapaDatos.DsActivacion_RebajasTyC.Activacion_RebajasTyCRow
    Dim _discountTermsText As String
    Dim _jalterixConfig As Global.CapaDatos.DsJalterix.Config_JalterixRow
    Dim _hasJalterix As Boolean
    Dim _noMoreTicketsConfig As Global.CapaDatos.DsConfigNoMasTickets.Config_NoMasTicketsRow
    Dim _hasNoMoreTickets As Boolean
    Dim _noMoreTicketsAmount As Decimal
    Dim _secondDocumentTable As DataTable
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
        _syncLock = New Object
        _terminalCode = Terminal
        _loadDate = Fecha
        _optionCache = New Dictionary(Of String, Boolean)
        _posParameters = New Global.CapaDatos.DsParametrosTpv
        _terminals = New DsTerminales
        _jalterixData = New DsJalterix
        _loyaltyData = New DsConfigFidelizacion
        _terminalName = ""
        _reportText = ""
        _discountTermsText = ""
        If Cargar Then Leer()
    End Sub

    ''' <summary>
    ''' Reads the terminal's settings, its payment methods 1 to 9, its price type for the day's
    ''' shift and the loyalty and Jalterix settings.
    ''' </summary>
    Public Sub Leer()
        SyncLock _syncLock
            _isLoading = True
            _hasPendingSync = False
            _terminalName = ""
            Try
                Dim Parametros As New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", _terminalCode)}
                Using ta As New CapaUtil.zTableAdapter
                    ta.FillConParametros(_posParameters.ParametrosDelTerminal, TerminalSelectFields, TerminalFromClause, "Terminales.Codigo = @Codigo", Parametros, "", True)
                    If _posParameters.ParametrosDelTerminal.Rows.Count = 0 Then
                        _hasPendingSync = True
                        _terminalName = String.Format("Falta configurar el terminal {0}.", _terminalCode)
                        Return
                    End If
                    _terminalSettings = _posParameters.ParametrosDelTerminal(0)
                    _localCode = CDec(If(IsDBNull(_terminalSettings("Codigo_Local")), 0D, _terminalSettings("Codigo_Local")))

                    ta.Fill(_posParameters.FormasDePago, PaymentMethodSelectFields, PaymentMethodFromClause, "", "FormasDePago.Codigo", True)
                    _paymentMethod1 = FormaPagoDelTerminal(1)
                    _paymentMethod2 = FormaPagoDelTerminal(2)
                    _paymentMethod3 = FormaPagoDelTerminal(3)
                    _paymentMethod4 = FormaPagoDelTerminal(4)
                    _paymentMethod5 = FormaPagoDelTerminal(5)
                    _paymentMethod6 = FormaPagoDelTerminal(6)
                    _paymentMethod7 = FormaPagoDelTerminal(7)
                    _paymentMethod8 = FormaPagoDelTerminal(8)
                    _paymentMethod9 = FormaPagoDelTerminal(9)

                    ta.FillConParametros(_terminals.TerminalesTipoPrecio, "*", "TerminalesTipoPrecio", "Codigo = @Codigo", Parametros, "Linea", True)
                    ta.FillConParametros(_terminals.Terminales_HoraFeliz, "*", "Terminales_HoraFeliz", "Codigo = @Codigo", Parametros, "Linea", True)
                    _terminalPriceType = If(_terminals.TerminalesTipoPrecio.Count > 0, _terminals.TerminalesTipoPrecio(0), Nothing)
                    _happyHourRow = If(_terminals.Terminales_HoraFeliz.Count > 0, _terminals.Terminales_HoraFeliz(0), Nothing)

                    ta.Fill(_jalterixData.Config_Jalterix, "*", "Config_Jalterix", "", "Codigo", True)
                    _jalterixConfig = If(_jalterixData.Config_Jalterix.Count > 0, _jalterixData.Config_Jalterix(0), Nothing)
                    _hasJalterix = _jalterixConfig IsNot Nothing AndAlso Not _jalterixConfig.IsNull("ActivarJalterix") AndAlso _jalterixConfig.ActivarJalterix

                    ta.Fill(_loyaltyData.Config_Fidelizacion, "*", "Config_Fidelizacion", "", "Codigo", True)
                    _loyaltyConfig = If(_loyaltyData.Config_Fidelizacion.Count > 0, _loyaltyData.Config_Fidelizacion(0), Nothing)
                    _hasLoyalty = _loyaltyConfig IsNot Nothing
                    If _hasLoyalty Then
                        _loyaltyMinimum = CDec(If(IsDBNull(_loyaltyConfig("Puntos_Minimos")), 0D, _loyaltyConfig("Puntos_Minimos")))
                    End If
                End Using
                _isLoaded = True
            Catch ex As Exception
                _hasPendingSync = True
                _terminalName = ex.Message
            Finally
                _isLoading = False
            End Try
        End SyncLock
    End Sub

    ''' <summary>
    ''' The payment method in the terminal's slot n (Forma_Pago1 to Forma_Pago9), Nothing when the
    ''' slot is empty or the method does not exist.
    ''' </summary>
    Private Function FormaPagoDelTerminal(ByVal n As Integer) As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
        Dim Valor As Object = _terminalSettings("Forma_Pago" & n)
        If IsDBNull(Valor) OrElse CDec(Valor) = 0 Then Return Nothing
        Return _posParameters.FormasDePago.FindByCodigo(CDec(Valor))
    End Function

    ''' <summary>
    ''' The payment method with that code, Nothing when it does not exist. With Releer the
    ''' payment methods are read again when the code is not among those loaded.
    ''' </summary>
    Public Function ObtenerFormaPago(ByVal Codigo As Decimal, ByVal Releer As Boolean) As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
        Dim Fila As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow = _posParameters.FormasDePago.FindByCodigo(Codigo)
        If Fila Is Nothing AndAlso Releer Then
            Using ta As New CapaUtil.zTableAdapter
                ta.Fill(_posParameters.FormasDePago, PaymentMethodSelectFields, PaymentMethodFromClause, "", "FormasDePago.Codigo", True)
            End Using
            Fila = _posParameters.FormasDePago.FindByCodigo(Codigo)
        End If
        Return Fila
    End Function

    Public Function ExisteFormaPago(ByVal Codigo As Decimal, ByVal Releer As Boolean) As Boolean
        Return ObtenerFormaPago(Codigo, Releer) IsNot Nothing
    End Function

    ''' <summary>
    ''' The special kind of a payment method, SinEspecificar when it has none or does not exist.
    ''' </summary>
    Public Function ObtenerTipoFormaPagoEspecial(ByVal Codigo As Decimal, ByVal Releer As Boolean) As CapaUtil.ModTiposTpv.TiposFPEspeciales
        Dim Fila As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow = ObtenerFormaPago(Codigo, Releer)
        If Fila Is Nothing OrElse Fila.IsNull("Tipo_FP") OrElse Fila.Tipo_FP = 0 Then Return CapaUtil.ModTiposTpv.TiposFPEspeciales.SinEspecificar
        Return CType(Fila.Tipo_FP, CapaUtil.ModTiposTpv.TiposFPEspeciales)
    End Function

    ''' <summary>
    ''' The terminal slot (1 to 10, Forma_Pago1 to Forma_Pago10) that holds the payment method,
    ''' 0 when none does.
    ''' </summary>
    Public Function GetPaymentMethodKey(ByVal Codigo As Decimal) As Integer
        If _terminalSettings Is Nothing Then Return 0
        For n As Integer = 1 To 10
            If Not IsDBNull(_terminalSettings("Forma_Pago" & n)) AndAlso CDec(_terminalSettings("Forma_Pago" & n)) = Codigo Then Return n
        Next
        Return 0
    End Function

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
            If _terminalSettings Is Nothing OrElse _terminalSettings.IsNull("Descripcion") Then Return ""
            Return _terminalSettings.Descripcion
        End Get
    End Property

    Public ReadOnly Property TerminalPriceType As Global.CapaDatos.DsTerminales.TerminalesTipoPrecioRow
        Get
            Return _terminalPriceType
        End Get
    End Property

    Public ReadOnly Property PaymentMethod3 As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
        Get
            Return _paymentMethod3
        End Get
    End Property

    Public ReadOnly Property PaymentMethod9 As Global.CapaDatos.DsParametrosTpv.FormasDePagoRow
        Get
            Return _paymentMethod9
        End Get
    End Property

    Public ReadOnly Property HasJalterix As Boolean
        Get
            Return _hasJalterix
        End Get
    End Property

    Public ReadOnly Property JalterixConfig As Global.CapaDatos.DsJalterix.Config_JalterixRow
        Get
            Return _jalterixConfig
        End Get
    End Property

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

    Public ReadOnly Property MissingItemSound As Global.CapaDatos.DsSonidoArticuloInexistente.Sonido_Articulo_InexistenteRow
        Get
            Return _missingItemSound
        End Get
    End Property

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

    Public Sub Dispose() Implements IDisposable.Dispose
        If _posParameters IsNot Nothing Then _posParameters.Dispose()
        If _terminals IsNot Nothing Then _terminals.Dispose()
        If _jalterixData IsNot Nothing Then _jalterixData.Dispose()
        If _loyaltyData IsNot Nothing Then _loyaltyData.Dispose()
    End Sub
End Class
