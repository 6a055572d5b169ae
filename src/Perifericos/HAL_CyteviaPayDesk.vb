Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
''' <summary>
''' Drives an automatic cash drawer and a card terminal reached over a TLS socket, by sending JSON
''' commands and waiting for status codes. Each public operation builds a message with the Componer
''' and Param helpers and sends it through EnviarComando or EnviarComandoConEventos under a shared
''' lock. It then reads the outcome from MsgServidor, whose inventory events keep ConjuntoDinero in
''' step with the device.
''' </summary>
Public Class HAL_CyteviaPayDesk
    Inherits HAL_CajonAutomatico

#Region " DECLARACIONES "

    ''' <summary>
    ''' Host and port come from the PayDeskIP and PayDeskPort columns; an empty host or a port of 0
    ''' stops construction before any connection is tried.
    ''' </summary>
    Private ServidorIP As String
    Private Puerto As Integer
    ''' <summary>
    ''' These are three layers of one connection: the TCP client, its raw stream, and the TLS stream
    ''' that wraps it. Every command is written to CanalAutenticado, and ComunicacionFinalizar
    ''' closes the layers from the outside in.
    ''' </summary>
    Private ClienteTCP As TcpClient
    Private CanalBase As NetworkStream
    Private CanalAutenticado As SslStream
    ''' <summary>
    ''' Path and password of the client certificate file. The constructor stops if the file does not
    ''' exist, and ComunicacionIniciarInterno loads the file again on every connection attempt.
    ''' </summary>
    Private CertificadoPath As String
    Private CertificadoPassword As String
    ''' <summary>
    ''' Parses the server traffic on its own listening loop. Its Status, Registry and Ticket hold
    ''' the last parsed data, and its events feed the handlers near the end of this class.
    ''' </summary>
    Private WithEvents MsgServidor As New PayDeskServerMessage
    ''' <summary>
    ''' Serialises each command write together with its wait, so that the replies of two commands
    ''' are not read as one.
    ''' </summary>
    Private mObjetoBloqueoEnviarComando As New Object
    ''' <summary>
    ''' Setting this True breaks the wait loop in ProcesarCadenaRespuestas. Every send and
    ''' ComunicacionFinalizar set it, and ProcesarCadenaRespuestas clears it after its first reply,
    ''' so starting a new command ends any wait still running.
    ''' </summary>
    Private mSalirBucleEventos As Boolean
    ''' <summary>
    ''' Loaded in ComunicacionIniciarInterno and also used by ValidateServerCertificate to match
    ''' digit IDs, so it must be loaded before the TLS handshake starts.
    ''' </summary>
    Private CertificadoCliente As X509Certificate2
    ''' <summary>
    ''' Set once in the constructor and sent as the currency parameter in every cash message and
    ''' card message.
    ''' </summary>
    Private CurrencyISO_Code As Integer
    ''' <summary>
    ''' True while a cash-in session is open, from EntradaDineroIniciar until EntradaDineroFinalizar
    ''' or ComunicacionFinalizar. RellenaContabilidad skips inventory requests while it is set.
    ''' </summary>
    Private mModoAdmision As Boolean
    ''' <summary>
    ''' Raised around card-terminal operations: once at the start, for progress text (including
    ''' messages relayed from MsgServidor), and once at the end with a success flag.
    ''' </summary>
    Public Event onPinPadInicioProceso()
    Public Event onPinPadMensaje(ByVal Mensaje As String)
    Public Event onPinPadFinalProceso(ByVal ResultadoOk As Boolean)
    ' Variables de Tiempos de espera
    ' Máxima espera al iniciar la comunicación con el servidor.
    Const TimeOutIniciarComunicacion = 60000
    ' Máxima espera al enviar una instrucción Reset, Contaduores cero o Inventario que no debe tener eventos.
    Const TimeOutEnviarComando = 5000
    ' Tiempo de espera inicial para procesar una llamada con eventos esperados.
    Const TimeOutEventoCorto = 100
    ' Tiempo de espera para eventos tras la primera entrada de dinero.
    Const TimeOutEventoLargo = 300 * 1000
    ' Tiempo de espera para volver a estado estable.
    Const TimeOutEstadoEstable = 1000 * 10
    ''' <summary>
    ''' Each list names the status codes a given command accepts while it waits.
    ''' ProcesarCadenaRespuestas needs the command's final code to be in its list (for example
    ''' MSG405 for inventory); otherwise the wait ends only through an error or a break.
    ''' </summary>
    Private ListaStatus_InicializarConexion As New List(Of String) _
        From {"MSG462", "MSG210"}
    Private ListaStatus_Pagar As New List(Of String) _
        From {"MSG236", "MSG234", "MSG406", "MSG451", "MSG424"}
    Private ListaStatus_PagarDesglosado As New List(Of String) _
        From {"MSG236", "MSG234", "MSG419"}
    Private ListaStatus_EntradaDineroIniciar As New List(Of String) _
        From {"MSG210", "MSG230", "MSG400"}
    Private ListaStatus_EntradaDineroIniciarConImporte As New List(Of String) _
        From {"MSG210", "MSG230", "MSG416"}
    Private ListaStatus_EntradaDineroFinalizar As New List(Of String) _
        From {"MSG230", "MSG401"}
    Private ListaStatus_EntradaDineroFinalizarConImporte As New List(Of String) _
        From {"MSG230", "MSG417"}
    Private ListaStatus_Inventario As New List(Of String) _
        From {"MSG210", "MSG405"}
    Private ListaStatus_Reset As New List(Of String) _
        From {"MSG210", "MSG422"}
    Private ListaStatus_RegistryChange As New List(Of String) _
        From {"MSG210", "MSG501"}
    ''' <summary>
    ''' Set when the constructor receives no money rows. The instance then serves only card
    ''' operations, and inventory, accounting and the note-limit checks are skipped.
    ''' </summary>
    Private SoloPasarelaSaimapay As Boolean = False

#End Region

#Region " CONSTRUCTOR DEL DISPOSITIVO "

    ''' <summary>
    ''' Reads the connection settings, checks them, builds the denomination set and enables the
    ''' connection. Failures are not thrown: they are left in ErrorCreacionDispositivo and the
    ''' device stays disabled.
    ''' </summary>
    Public Sub New(ByVal nDecimales As Integer,
                   ByVal drCajonAutomatico As DataRow,
                   ByVal DrMonedas() As DataRow)

        MyBase.New(nDecimales, drCajonAutomatico)

        ' This label is used only in the waiting message; a Nothing money array also switches the
        ' instance to gateway-only mode.
        Dim DispositivoMasterEsPaydesk As String = "PAYDESK"
        If DrMonedas Is Nothing Then
            DispositivoMasterEsPaydesk = "SAIMAPAY"
            SoloPasarelaSaimapay = True
        End If
        FormEspera.MostrarMensaje(String.Format(Traducs.Traduc(19487), DispositivoMasterEsPaydesk))
        mModoAdmision = False
        Try

            ServidorIP = drCajonAutomatico("PayDeskIP")
            Puerto = drCajonAutomatico("PayDeskPort")
            CertificadoPath = drCajonAutomatico("PayDeskCertificado")
            CertificadoPassword = drCajonAutomatico("PayDeskPassword")
            ' Assigned after the column reads inside the same Try, so a failed read of any column
            ' leaves this at 0.
            CurrencyISO_Code = 978

        Catch ex As Exception
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR New A: " + ex.Message)
            ErrorCreacionDispositivo = String.Format(Traducs.Traduc(19489), "PAYDESK", ex.Message)
        End Try

        ' Checked after the Try because a failed column read leaves these fields empty. The
        ' certificate must exist on disk before any connection is attempted.
        If ServidorIP Is Nothing OrElse ServidorIP = "" OrElse
           Puerto = 0 OrElse
           CertificadoPath Is Nothing OrElse
           Not My.Computer.FileSystem.FileExists(CertificadoPath) Then

            FormEspera.Ocultar()
            ErrorCreacionDispositivo = String.Format(Traducs.Traduc(19513), "PAYDESK")
            Exit Sub
        End If

        Try

            ' Sum of the maximum units configured for every note denomination. For example, seven
            ' note values at 10 units each give 70, which passes, while 11 units each give 77,
            ' which disables the device.
            Dim UnidadesMaxBilletes = 0
            If Not DrMonedas Is Nothing Then

                ' Heredamos los datos del pedestal para esto.
                InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
                For Each mx As ClsDineroCajonAutomatico In ConjuntoDinero.ListaDinero
                    If mx.EsBillete Then
                        UnidadesMaxBilletes += mx.AlarmaDeMaximoUds
                    End If
                Next
                ' Habilitar(False) returns at once here because the device is not enabled yet. The
                ' real effect is the non-empty error, which blocks Habilitar(True) below and
                ' leaves mActivo False, so the registry steps are skipped.
                If UnidadesMaxBilletes > 70 Then
                    Habilitar(False)
                    ErrorCreacionDispositivo = "EL TOTAL DE UNIDADES MÁXIMAS DE BILLETES SUPERA LAS 70 UNIDADES"
                End If

                If ErrorCreacionDispositivo = "" Then
                    ErrorCreacionDispositivo = Habilitar(True)
                End If

                ' Reading the registry fills MsgServidor.Registry, which
                ' ParametrosHardwareSincronizar then compares with the local settings. Any failure
                ' disables the connection that was just opened.
                If mActivo AndAlso Comando_RegistryPedir() <> "" Then
                    Habilitar(False)
                    ErrorCreacionDispositivo = "ERROR ACCEDIENDO LA INFORMACIÓN DEL REGISTRY"
                End If

                ' Repeats the 70-unit test, so registry values are written only when the note
                ' limits have passed.
                If mActivo AndAlso UnidadesMaxBilletes <= 70 AndAlso Not ParametrosHardwareSincronizar() Then
                    Habilitar(False)
                    ErrorCreacionDispositivo = "ERROR SINCRONIZANDO LA INFORMACIÓN DEL REGISTRY"
                End If

            Else
                If ErrorCreacionDispositivo = "" Then
                    ErrorCreacionDispositivo = Habilitar(True)
                End If
            End If

        Catch ex As Exception
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR New B: " + ex.Message)
            mActivo = False
            ErrorCreacionDispositivo = String.Format(Traducs.Traduc(19491), "PAYDESK", ex.Message)

        End Try

        FormEspera.Ocultar()

    End Sub

    ''' <summary>
    ''' Writes the local settings into the device registry only when they differ, then disconnects
    ''' and reconnects so the device starts with them. It returns False only when the write fails;
    ''' the pauses space out the write, the disconnect and the reconnect.
    ''' </summary>
    Private Function ParametrosHardwareSincronizar() As Boolean

        If Not ParametrosHardwareValidos() Then

            Threading.Thread.Sleep(1000)
            If Not ParametrosHardwareCambiar() Then Return False
            Threading.Thread.Sleep(1000)

            Habilitar(False)
            Threading.Thread.Sleep(2000)
            Habilitar(True)

        End If

        Return True

    End Function

    ''' <summary>
    ''' Returns False at the first mismatch between MsgServidor.Registry and the values
    ''' Comando_RegistryAsignar writes: buttons hidden, no emptying at startup, amount_dump zero,
    ''' the enabled state of each denomination, and for notes the float and the maximum units.
    ''' </summary>
    Private Function ParametrosHardwareValidos() As Boolean

        If MsgServidor.Registry.showButtons Then
            ' Colocar a falso.
            Return False
        End If

        If MsgServidor.Registry.empty_cashbox_startup Then
            ' Colocar a falso.
            Return False
        End If

        If MsgServidor.Registry.amount_dump <> 0D Then
            ' Colocar a cero.
            Return False
        End If

        ' Every denomination is compared for its enabled state; only notes are also compared for
        ' float units and maximum units.
        For Each mP As ClsDineroCajonAutomatico In ConjuntoDinero.ListaDinero
            Dim den As PayDeskDenomination
            den = MsgServidor.Registry.disable_denominations.BuscarDenominacionPorInteger(mP.ValorInteger)
            ' A local disabled flag equal to the device's usable flag means the two disagree; for
            ' example, Deshabilitar True together with usable True.
            If mP.Deshabilitar = den.EsUsable Then
                ' Estamos cruzados en lo que no debemos. Definir todo.
                ' usable : 0 = disable_denominations = "1";
                ' usable : 1 = disable_denominations = "0";
                Return False
            End If
            If mP.EsBillete Then
                den = MsgServidor.Registry.base_dump.BuscarDenominacionPorInteger(mP.ValorInteger)
                If den.number <> mP.FondoCajaUds Then
                    ' Decimos a Paydesk que deseamos el fonfo de caja.
                    Return False
                End If
                den = MsgServidor.Registry.default_notes.BuscarDenominacionPorInteger(mP.ValorInteger)
                If den.number <> mP.AlarmaDeMaximoUds Then
                    ' Decimos a Paydesk que deseamos el máximo de cada billete soportado.
                    Return False
                End If
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Turns the write result into a flag: any non-empty error text means failure.
    ''' </summary>
    Private Function ParametrosHardwareCambiar() As Boolean

        If Comando_RegistryAsignar() <> "" Then Return False
        Return True

    End Function

    ''' <summary>
    ''' Disconnects first, then resets the client certificate so that its key material is released.
    ''' Errors are only logged.
    ''' </summary>
    Protected Overrides Sub LiberarRecursos()

        Try

            Habilitar(False)

            If Not CertificadoCliente Is Nothing Then
                CertificadoCliente.Reset()
                CertificadoCliente = Nothing
            End If

        Catch ex As Exception
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR LiberarRecursos: " + ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Returns empty text when the device is already in the requested state, so repeated calls do
    ''' nothing. Enabling marks accounting as stale and connects. On a connection error it closes
    ''' the partial connection, switches the base state back and returns the error, which is also
    ''' kept in ErrorCreacionDispositivo.
    ''' </summary>
    Public Overrides Function Habilitar(ByVal b As Boolean) As String

        If b = mActivo Then
            Return ""
        End If
        ' The base state is switched before the connection is attempted, and it is switched back
        ' on both failure paths below.
        MyBase.Habilitar(b)

        Try

            If b Then

                Contabilidad_DebeActualizarse = True
                ErrorCreacionDispositivo = ComunicacionIniciar(TimeOutIniciarComunicacion)
                If ErrorCreacionDispositivo <> "" Then

                    ComunicacionFinalizar()
                    MyBase.Habilitar(False)
                    Return ErrorCreacionDispositivo

                End If

            Else

                ComunicacionFinalizar()

            End If

        Catch ex As Exception
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR Habilitar: " + ex.Message)
            MyBase.Habilitar(False)
            Return ex.Message

        End Try

        Return ""

    End Function

    ''' <summary>
    ''' Registers the fixed denominations as integer values, 8 coins and then 7 notes, all payable
    ''' and all acceptable, before the base class applies the configured rows. Each split string is
    ''' converted to Integer when assigned to Valor.
    ''' </summary>
    Public Overrides Sub InicializarConjuntoMonedas(ByVal drCajonAutomatico As DataRow,
                                                    ByVal DrMonedas() As DataRow)

        Dim MonedasPaydesk As String = "1,2,5,10,20,50,100,200"
        Dim BilletesPaydesk As String = "500,1000,2000,5000,10000,20000,50000"
        Dim Valor As Integer
        Dim NuevoPagable As Boolean
        Dim NuevoCobrable As Boolean

        For Each Valor In MonedasPaydesk.Split({","c}, StringSplitOptions.RemoveEmptyEntries)
            Dim mx As ClsDineroCajonAutomatico = ConjuntoDinero.AddInteger(Valor)
            mx.EsMoneda = True
            NuevoPagable = True
            NuevoCobrable = True
            mx.Pagable = NuevoPagable
            mx.Cobrable = NuevoCobrable
        Next

        For Each Valor In BilletesPaydesk.Split({","c}, StringSplitOptions.RemoveEmptyEntries)
            Dim mx As ClsDineroCajonAutomatico = ConjuntoDinero.AddInteger(Valor)
            mx.EsBillete = True
            NuevoPagable = True
            NuevoCobrable = True
            mx.Pagable = NuevoPagable
            mx.Cobrable = NuevoCobrable
        Next

        MyBase.InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)

    End Sub

#End Region

#Region " CAJON DE DINERO "

    ''' <summary>
    ''' Asks for a full inventory only when the device is connected, not gateway-only, flagged as
    ''' stale and not inside a cash-in. The counts themselves arrive through onInventoryChange, so
    ''' this method only records success when the command returns no error.
    ''' </summary>
    Public Overrides Sub RellenaContabilidad(Optional ByVal SoloDesgloseAlmacen As Boolean = False)

        If Not mActivo OrElse SoloPasarelaSaimapay OrElse Not Contabilidad_DebeActualizarse Then Exit Sub
        Contabilidad_DebeActualizarse = True
        If mModoAdmision Then Exit Sub
        Dim sError = Comando_InventarioTotal()
        If sError = "" Then
            Contabilidad_RealizadaOK()
        End If

    End Sub

    ''' <summary>
    ''' Copies the device counts into ConjuntoDinero and records that accounting is up to date.
    ''' </summary>
    Private Sub SincronizarContabilidad(ByVal Inventory As PayDeskInventory)

        Inventory.ConjuntoDineroSincronizar(ConjuntoDinero)
        Contabilidad_RealizadaOK()

    End Sub

    ''' <summary>
    ''' Adjusts one denomination by one unit: positive values add and negative values remove. For
    ''' example, 200 raises the 200 entry and -500 lowers the 500 entry. Values with no matching
    ''' denomination are ignored.
    ''' </summary>
    Private Sub SincronizarContabilidadPorDenominacion(ByVal EntradaSalida As Integer)

        If EntradaSalida > 0 Then
            Dim mx As ClsDineroCajonAutomatico = ConjuntoDinero.BuscarMonedaInteger(EntradaSalida)
            If mx Is Nothing Then Return
            mx.TotalUds += 1
            mx.TotalAlmacenUds += 1
        Else
            Dim mx As ClsDineroCajonAutomatico = ConjuntoDinero.BuscarMonedaInteger(-EntradaSalida)
            If mx Is Nothing Then Return
            mx.TotalUds -= 1
            mx.TotalAlmacenUds -= 1
        End If

    End Sub

    ''' <summary>
    ''' Opens a cash-in session, and the steps must run in this order. The error state is cleared,
    ''' the base class records the target, any device error is returned before anything is sent, and
    ''' mModoAdmision is set before the command so that inventory requests are held back.
    ''' </summary>
    Public Overrides Function EntradaDineroIniciar(ByVal TotalDeseado As Decimal,
                                                   Optional ByVal Origen As OrigenTransaccion = OrigenTransaccion.Cobro,
                                                   Optional ByVal Operador As String = "",
                                                   Optional ByVal Terminal As Decimal = 0) As String

        Dim sError As String = ""
        MsgServidor.MensajeErrorInicializar()
        ' Both are reset before the active check, so a refused start leaves no cash-in state from
        ' an earlier session.
        EntradaDineroTICKETS = False
        mEventoTotalCambioAutomatico = 0D

        If Not mActivo Then
            Return Traducs.Traduc(4010)
        End If

        MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)

        ' With IniciarProceso, DameErrorCobro clears the stored error before reading it back.
        sError = DameErrorCobro(EstadoProcesoCobro.IniciarProceso)
        If sError <> "" Then Return sError

        Try
            mModoAdmision = True
            ' Si tenemos cantidad a cobrar, lo incorporamos junto al comando de iniciar para que automáticamente cierre.
            If Origen = OrigenTransaccion.Cobro AndAlso TotalDeseado > 0D Then
                ' Records which start command was used, so EntradaDineroFinalizar sends the
                ' matching finish command.
                EntradaDineroTICKETS = True
                sError = Comando_EntradaDineroIniciarTICKETS(TotalDeseado)
            Else
                ' Without an amount, the session stays open until EntradaDineroFinalizar.
                sError = Comando_EntradaDineroIniciar()
            End If
            Return sError
        Catch ex As Exception
            ' Only an exception clears the flag here. An error text returned by the command leaves
            ' it set until EntradaDineroFinalizar or ComunicacionFinalizar runs.
            mModoAdmision = False
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR EntradaDineroIniciar: " + ex.Message)
            Return Traducs.Traduc(4244) + ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Closes the session with the finish command that matches its start, or cancels it when
    ''' HeCancelado is True. The cancel result is not returned, so a cancel reports empty text
    ''' unless it throws. The Finally clears mModoAdmision on every path through the Try.
    ''' </summary>
    Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String

        Dim sError As String = ""
        MsgServidor.MensajeErrorInicializar()
        ' Accounting is marked stale before the active check, so the next refresh asks for fresh
        ' counts.
        Contabilidad_DebeActualizarse = True
        If Not mActivo Then Return Traducs.Traduc(4010)

        Try
            If Not HeCancelado Then
                If EntradaDineroTICKETS Then
                    sError = Comando_EntradaDineroFinalizarTICKETS()
                Else
                    sError = Comando_EntradaDineroFinalizar()
                End If
            Else
                Comando_Cancelar()
            End If
            Return sError
        Catch ex As Exception
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR EntradaDineroFinalizar: " + ex.Message)
            Return Traducs.Traduc(4244) + ex.Message
        Finally
            mModoAdmision = False
        End Try

    End Function

    ''' <summary>
    ''' Pays out an amount in cash after converting it to integer units. It returns empty text, not
    ''' an error, when the device is inactive, and it reports CambiosAnyadidos as 0 in every case.
    ''' </summary>
    Public Overrides Function PagoDirecto(ByVal Cantidad As Decimal,
                                          ByRef CambiosAnyadidos As Decimal,
                                          ByVal Origen As OrigenTransaccion) As String

        Dim sError As String = ""
        MsgServidor.MensajeErrorInicializar()
        CambiosAnyadidos = 0
        Dim CantidadEntera As Integer

        If Not mActivo Then Return ""

        Try
            ' Decimal amounts become integer units through ConjuntoDinero, the same conversion
            ' that the money events use in the other direction.
            CantidadEntera = ConjuntoDinero.DecimalToInteger(Cantidad)
            sError = Comando_PagarEfectivo(CantidadEntera)
        Catch ex As Exception
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR PagoDirecto: " + ex.Message)
            Return ex.Message
        End Try
        ' Reached only when no exception was thrown, because the exception path returns before it.
        Contabilidad_DebeActualizarse = True
        Return sError

    End Function

    ''' <summary>
    ''' Pays out the listed units of each denomination. Like PagoDirecto, it returns empty text when
    ''' the device is inactive, and it marks accounting stale even after an exception.
    ''' </summary>
    Public Overrides Function PagoDirectoDesglosado(ByVal Mx As List(Of ClsDineroCajonAutomatico),
                                                    ByVal Origen As OrigenTransaccion) As String

        Dim sError As String = ""
        MsgServidor.MensajeErrorInicializar()

        If Not mActivo Then Return ""

        Try
            sError = Comando_PagarEfectivoDesglosado(Mx)
        Catch ex As Exception
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR PagoDirectoDesglosado: " + ex.Message)
            sError = ex.Message
        End Try
        Contabilidad_DebeActualizarse = True
        Return sError

    End Function

    ''' <summary>
    ''' Moves the float to the stacker. Notes go first in Base mode when any note units are listed,
    ''' then coins are paid out by denomination; coins are skipped if the note step reports an
    ''' error.
    ''' </summary>
    Public Overrides Function EnviarAlStacker() As String

        Dim sError As String = ""
        MsgServidor.MensajeErrorInicializar()
        Contabilidad_DebeActualizarse = True
        FormEspera.MostrarMensaje(Traducs.Traduc(3343))

        '------ DESALMACENAR BILLETES ---------------------------------
        Dim TotalBilletePagar As Integer = SumarTotalLista(ConjuntoDinero.ListaBilletesToStack)
        If TotalBilletePagar > 0 Then
            sError = Comando_VaciarRecicladorBilletes(TipoVaciadoStacker.Base)
        End If

        '------ DESALMACENAR MONEDAS ----------------------------------
        If sError = "" Then
            Dim MonedaPagarEnMonedero As List(Of ClsDineroCajonAutomatico) = ConjuntoDinero.ListaMonedasToStack
            ' Coins leave through the breakdown payout, which ignores entries that have no units.
            sError = PagoDirectoDesglosado(MonedaPagarEnMonedero, OrigenTransaccion.UtilidadContabilidad)
        End If

        FormEspera.Ocultar()
        Return sError

    End Function

    ''' <summary>
    ''' Total value of the positive unit counts. For example, 2 units of 500 and 1 unit of 1000 give
    ''' 2000. Entries with zero or negative units add nothing, and an empty list gives 0.
    ''' </summary>
    Private Function SumarTotalLista(ByVal Lista As List(Of ClsDineroCajonAutomatico)) As Integer

        For Each mx As ClsDineroCajonAutomatico In Lista
            If mx.TotalUds <= 0 Then Continue For
            SumarTotalLista += mx.TotalUds * mx.ValorInteger
        Next

    End Function

    ''' <summary>
    ''' Empties everything in the opposite order to EnviarAlStacker: coins first, then the note
    ''' recycler in Completo mode, but only if the coin step succeeded.
    ''' </summary>
    Protected Overrides Function EnviarAlStackerTodo() As String

        Dim sError As String = ""
        MsgServidor.MensajeErrorInicializar()
        Contabilidad_DebeActualizarse = True
        FormEspera.MostrarMensaje(Traducs.Traduc(3343))

        '------ DESALMACENAR NOTAS Y MONEDAS --------------------------
        Dim MonedaPagarEnMonedero As List(Of ClsDineroCajonAutomatico) = ConjuntoDinero.ListaMonedasToStack
        sError = PagoDirectoDesglosado(MonedaPagarEnMonedero, OrigenTransaccion.UtilidadContabilidad)
        If sError = "" Then
            sError = Comando_VaciarRecicladorBilletes(TipoVaciadoStacker.Completo)
        End If

        FormEspera.Ocultar()
        Return sError

    End Function

    ''' <summary>
    ''' Releases the note recycler. RecicladorBilletesLiberado is cleared before sending, so any
    ''' True value seen afterwards was set after this call. The warning and the accounting refresh
    ''' run whatever the result is.
    ''' </summary>
    Public Overrides Function VaciarStacker() As String

        MsgServidor.MensajeErrorInicializar()
        Contabilidad_DebeActualizarse = True
        MsgServidor.RecicladorBilletesLiberado = False
        FormEspera.MostrarMensaje(Traducs.Traduc(3343))

        Dim sError = Comando_SoltarRecicladorBilletes()

        zLanzarAvisoCajon(Traducs.Traduc(13262))
        RellenaContabilidad()

        FormEspera.Ocultar()

        Return sError

    End Function

    ''' <summary>
    ''' Sends the reset through the multi-event wait, which ends when MSG422 arrives. Unlike most
    ''' commands here, it does not clear MsgServidor's stored error first.
    ''' </summary>
    Public Overrides Function Reiniciar() As String

        Dim sError As String = ""

        FormEspera.MostrarMensaje(String.Format(Traducs.Traduc(19510), "PAYDESK"))

        Try

            ' Usamos solo un carácter de entrada cuando no hay Ecash, para evitar que al cerrar el movimiento
            ' la máquina nos empuje el resto de dinero hacia fuera. Con dos pulsaciones a Reset ejecutamos un Dump.
            Dim msgOut = ComponerMensajeCash(12, ParamInt("input", 1), ParamCurrency)
            Dim sProcesandoStatus = ""
            sError = EnviarComandoConEventos(msgOut, {"MSG422"}, ListaStatus_Reset, TimeOutEventoCorto, sProcesandoStatus)

        Catch ex As Exception
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR Reiniciar: " + ex.Message)
            sError = ex.Message
        End Try

        FormEspera.Ocultar()

        Return sError
    End Function

    ''' <summary>
    ''' Zeroes the counters with a single-reply wait for MSG421, then asks for a fresh inventory. On
    ''' an exception it returns before that refresh.
    ''' </summary>
    Public Overrides Function Contadores_a_cero() As String

        Dim sError As String = ""
        MsgServidor.MensajeErrorInicializar()
        Contabilidad_DebeActualizarse = True

        Try
            Dim msgOut = ComponerMensajeCash(11, ParamCurrency)
            Dim sProcesandoStatus = ""
            sError = EnviarComando(msgOut, "MSG421", sProcesandoStatus)
        Catch ex As Exception
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR Contadores_a_cero: " + ex.Message)
            Return "EXCEPCIÓN PAYDESK: " + ex.Message
        End Try
        RellenaContabilidad()
        Return sError

    End Function

#Region " CONEXION "

    ''' <summary>
    ''' Retries the whole connection up to 30 times, but only while an attempt asks for a retry,
    ''' which happens on MSG118. Each of those attempts has already slept two seconds, so the
    ''' retries alone can add about a minute on top of the waits.
    ''' </summary>
    Private Function ComunicacionIniciar(Optional ByVal TimeOut As Integer = 60000) As String

        Dim reintentar As Boolean
        Dim nº As Integer

        Do
            ComunicacionIniciar = ComunicacionIniciarInterno(reintentar, TimeOut)
            nº += 1
        Loop While reintentar And nº < 30

    End Function

    ''' <summary>
    ''' Connects in a fixed order: drop any previous connection, open TCP, wrap it in TLS with the
    ''' client certificate, start MsgServidor's listener, wait for the greeting, then request
    ''' inventory. A failing step returns a translated error and leaves the partial connection for
    ''' Habilitar to close.
    ''' </summary>
    Private Function ComunicacionIniciarInterno(ByRef ReintentarConexion As Boolean,
                                                Optional ByVal TimeOut As Integer = 60000) As String

        ReintentarConexion = False

        ComunicacionFinalizar()

        ' The awaited-reply mark stays set through the greeting wait and is cleared after it.
        MsgServidor.MarcarEsperoMensajeRespuesta()

        Dim cert As X509Certificate2Collection

        Try
            ' The TcpClient constructor connects synchronously, so a refused or unreachable host
            ' ends the attempt here with a translated error.
            ClienteTCP = New TcpClient(ServidorIP, Puerto)
            CanalBase = ClienteTCP.GetStream()
        Catch ex As Exception
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR ComunicacionIniciarInterno A: " + ex.Message)
            Return String.Format(Traducs.Traduc(19457), "PAYDESK", ex.Message)
        End Try

        Try
            Dim ClbkValidation As New RemoteCertificateValidationCallback(AddressOf ValidateServerCertificate)
            CanalAutenticado = New SslStream(CanalBase, False, ClbkValidation, Nothing)
            ' These 5-second limits apply to every later read and write on the TLS stream, not
            ' only to the handshake.
            CanalAutenticado.ReadTimeout = TimeOutEnviarComando
            CanalAutenticado.WriteTimeout = TimeOutEnviarComando
            ' Any certificate from a previous attempt is reset before a new one is loaded, because
            ' this method runs on every retry and every reconnection.
            If Not CertificadoCliente Is Nothing Then
                CertificadoCliente.Reset()
                CertificadoCliente = Nothing
            End If
            CertificadoCliente = New X509Certificate2(CertificadoPath, CertificadoPassword)
            cert = New X509Certificate2Collection
            cert.Add(CertificadoCliente)
        Catch ex As Exception
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR ComunicacionIniciarInterno B: " + ex.Message)
            Return String.Format(Traducs.Traduc(19458), ex.Message)
        End Try

        Try
            ' Presents the client certificate and allows TLS 1.0 to 1.2. The last argument turns
            ' off revocation checking, and ValidateServerCertificate decides whether the server is
            ' accepted.
            CanalAutenticado.AuthenticateAsClient(ServidorIP, cert, SslProtocols.Tls Or SslProtocols.Tls11 Or SslProtocols.Tls12, False)

        Catch ex As Exception
            Return String.Format(Traducs.Traduc(19459), ex.Message)
        End Try

        ' The listener must be running before the greeting wait, because replies reach this class
        ' only through MsgServidor.
        MsgServidor.BucleEscuchaProcesoCanalSSL_Inicializar(CanalAutenticado)

        Dim Status_intermedio As String = ""
        ' Waits up to TimeOut for the first reply and for each later one, ending on MSG210;
        ' Status_intermedio receives the last status seen.
        Dim resp = ProcesarCadenaRespuestas({"MSG210"}, ListaStatus_InicializarConexion,
                                            TimeOut, Status_intermedio, False, TimeOut)

        ' Otros tipos de error de conexión posibles:
        ' Conexion no permitida desde esta IP       MSG115
        ' Conexion rechazada por ya estar en uso    MSG116
        ' Error de autenticación                    MSG118
        If Status_intermedio = "MSG118" Then

            ' Si el error es de autenticación reintentamos en el interior del bloque SyncLock,
            ' de esta manera recibiremos los eventos en el mismo hilo, si no somos incapaces de
            ' procesar los eventos, ya que la tarea de enviar y esperar está todavia en ejecución.
            Threading.Thread.Sleep(2000)
            ReintentarConexion = True

        End If

        If SoloPasarelaSaimapay AndAlso Status_intermedio = "MSG210" Then
            Status_intermedio = ""
        End If

        ' Clears the awaited-reply mark set at the start, whether or not the greeting arrived.
        MsgServidor.MarcarHeProcesadoMensaje()

        ' A status beginning with MSG1, such as the MSG118 retry case, returns the wait result
        ' without requesting inventory, and the loop in ComunicacionIniciar decides what happens
        ' next.
        If Status_intermedio.StartsWith("MSG1") Then
            Return resp
        End If

        ' A successful connection ends with a full inventory, so accounting is current as soon as
        ' the device is enabled.
        resp = Comando_InventarioTotal()
        If resp = "" Then
            Contabilidad_RealizadaOK()
        Else
            Return resp
        End If

        Return ""

    End Function

    ''' <summary>
    ''' Shuts down in an order that lets pending work finish. It flags any wait loop to exit, pumps
    ''' Windows messages so that loop can unwind, stops the listener, then closes the TLS stream,
    ''' the raw stream and the TCP client. Each block only logs its errors, so shutdown continues
    ''' past a failure, and cash-in mode is cleared at the end.
    ''' </summary>
    Private Sub ComunicacionFinalizar()
        Try

            mSalirBucleEventos = True
            System.Windows.Forms.Application.DoEvents()

            MsgServidor.BucleEscuchaProcesoCanalSSL_Finalizar()

            If CanalAutenticado IsNot Nothing Then
                CanalAutenticado.Close()
                CanalAutenticado.Dispose()
                CanalAutenticado = Nothing
            End If

            If CanalBase IsNot Nothing Then
                CanalBase.Close()
                CanalBase.Dispose()
                CanalBase = Nothing
            End If

        Catch ex As Exception
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR ComunicacionFinalizar A: " + ex.Message)

        End Try

        Try

            If ClienteTCP IsNot Nothing Then
                ClienteTCP.Close()
                ClienteTCP = Nothing
            End If

        Catch ex As Exception
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR ComunicacionFinalizar B: " + ex.Message)

        End Try

        mModoAdmision = False

    End Sub

#End Region

#Region " COMANDOS PAYDESK "

    ''' <summary>
    ''' Para abortar una operación en proceso. Encaso de tener que repetir un comando en su contexto
    ''' (como sería el mensaje MSG104) no enviaríamos Comando_Cancelar. En caso contrario
    ''' sería correcto hacerlo.
    ''' </summary>
    Private Function Comando_Cancelar() As String

        ' Waits for MSG251 through the single-reply path, which retries on busy statuses.
        Dim Respuesta As String = ""
        Return EnviarComando("{""action"":""cancel""}", "MSG251", Respuesta, TimeOutEnviarComando)

    End Function

    ''' <summary>
    ''' Writes the cancel message without taking the send lock and without waiting for a reply.
    ''' </summary>
    Private Sub Comando_CancelarRaw()

        EnviarComandoRaw("{""action"":""cancel""}")

    End Sub

    ''' <summary>
    ''' El resultado de la operación no devuelve datos del inventario, el evento si. Ver enum status.
    ''' </summary>
    Private Function Comando_InventarioTotal() As String

        ' Gateway-only instances have no cash inventory, so this reports success without sending
        ' anything. Otherwise the first reply may take up to 5 seconds, then the wait polls in 100
        ' ms steps until MSG405 arrives.
        If SoloPasarelaSaimapay Then Return ""
        Dim msgOut = ComponerMensajeCash(7, ParamInt("input", 1), ParamCurrency)
        Dim sProcesandoStatus = ""
        Return EnviarComandoConEventos(msgOut, {"MSG405"}, ListaStatus_Inventario,
                                       TimeOutEventoCorto, sProcesandoStatus, True,
                                       TimeOutEnviarComando)

    End Function

    ''' <summary>
    ''' Resets the entered total and sends nothing for a zero amount. The amount travels as integer
    ''' units, and the wait ends on MSG424.
    ''' </summary>
    Private Function Comando_PagarEfectivo(ByVal CantidadEnteraPagar As Integer) As String

        mTotalDineroEntrado = 0
        If CantidadEnteraPagar = 0 Then Return ""

        Dim msgOut = ComponerMensajeCash(5,
                                         ParamInt("input", 2),
                                         ParamInt("amount", CantidadEnteraPagar),
                                         ParamCurrency)

        Dim sProcesandoStatus = ""
        Return EnviarComandoConEventos(msgOut, {"MSG424"}, ListaStatus_Pagar,
                                       TimeOutEventoCorto, sProcesandoStatus, True, TimeOutEnviarComando)

    End Function

    ''' <summary>
    ''' Sends the total value and the units of each denomination together. For example, 3 units of
    ''' 200 and 2 units of 50 give an amount of 700, with both entries in the inventory list. A zero
    ''' total sends nothing. The first reply may take up to 300 seconds, and each later poll 100 ms.
    ''' </summary>
    Private Function Comando_PagarEfectivoDesglosado(ByVal Mx As List(Of ClsDineroCajonAutomatico)) As String

        Dim CantidadEnteraPagar As Integer = 0
        For Each mX1 As ClsDineroCajonAutomatico In Mx
            If mX1.TotalUds <= 0 Then Continue For
            CantidadEnteraPagar += mX1.TotalUds * mX1.ValorInteger
        Next

        If CantidadEnteraPagar = 0 Then
            Return ""
        End If

        Dim msgOut = ComponerMensajeCash(10,
                                         ParamInt("input", 1),
                                         ParamInt("amount", CantidadEnteraPagar),
                                         ParamCurrency,
                                         ParamInventory(Mx))
        Dim sProcesandoStatus = ""
        Return EnviarComandoConEventos(msgOut, {"MSG419"}, ListaStatus_PagarDesglosado,
                                       TimeOutEventoCorto, sProcesandoStatus, True, TimeOutEventoLargo)

    End Function

    ''' <summary>
    ''' Intento de Pago, Anulación o Devolución.
    ''' </summary>
    Private Function Comando_PinPadOperar(ByVal TipoOperacion As TipoOperacionPinPad,
                                          ByVal CantidadEnteraCobrar As Integer,
                                          ByVal TextoOperacion As String,
                                          Optional ByVal sTransaccion As String = "",
                                          Optional ByVal sDate As String = "") As String

        Dim Respuesta As String = ""
        Dim SubDatos = ""
        ' Refunds also carry the original transaction number and date. For other operations
        ' SubDatos stays empty, and ListaParametrosSecuencial drops it.
        If TipoOperacion = TipoOperacionPinPad.Devolución Then
            SubDatos = ParamStr("trans_nt", sTransaccion) + "," + ParamStr("date", sDate)
        End If
        ' Statuses accepted while the card operation runs; any code in MensajesUnicosBloqueantes
        ' ends the wait.
        Dim Mensajes As New List(Of String) From {"MSG210", "MSG462", "MSG301", "MSG302", "MSG300", "MSG310",
                                                  "MSG311", "MSG320", "MSG321", "MSG322",
                                                  "MSG323", "MSG324", "MSG325", "MSG326", "MSG327",
                                                  "MSG328", "MSG329"}
        Dim MensajesUnicosBloqueantes = {"MSG310", "MSG311", "MSG320", "MSG321", "MSG322",
                                         "MSG323", "MSG324", "MSG325", "MSG326", "MSG327",
                                         "MSG328", "MSG329"}
        Dim msgOut = ComponerMensajeSaimapayOper(TipoOperacion,
                                                 ParamInt("amount", CantidadEnteraCobrar),
                                                 ParamCurrency,
                                                 ParamStr("bill_num", TextoOperacion),
                                                 ParamInt("input", 1),
                                                 SubDatos)

        ' Respuesta receives the last status seen. A non-empty resp is a send or wait error and is
        ' returned as is; otherwise the status is turned into text by MsgServidor.GetErrorMsg, and
        ' PinPadCobrar treats empty text as success.
        Dim resp = EnviarComandoConEventos(msgOut, MensajesUnicosBloqueantes,
                                           Mensajes, TimeOutEventoCorto,
                                           Respuesta, True, TimeOutEnviarComando)
        RaiseEvent onPinPadMensaje(Traducs.Traduc(10230)) ' Esperando respuesta del Cajón

        If resp <> "" Then Return resp

        resp = MsgServidor.GetErrorMsg(Respuesta)
        Return resp

    End Function

    ''' <summary>
    ''' Empties the note recycler in the given mode, sending the amount parameter only when
    ''' RemainingAmount is not zero. The expected final status depends on the mode, and any mode not
    ''' listed, such as Work, waits for MSG409 like Completo.
    ''' </summary>
    Private Function Comando_VaciarRecicladorBilletes(ByVal ModoVaciado As TipoVaciadoStacker,
                                                      Optional ByVal RemainingAmount As Integer = 0) As String

        Dim ListaParametros As String
        If RemainingAmount = 0 Then
            ListaParametros = ComponerMensajeCash(6,
                                                  ParamInt("input", ModoVaciado),
                                                  ParamCurrency,
                                                  ParamUser)
        Else
            ListaParametros = ComponerMensajeCash(6,
                                                  ParamInt("input", ModoVaciado),
                                                  ParamInt("amount", RemainingAmount),
                                                  ParamCurrency,
                                                  ParamUser)
        End If

        Dim DeStatus As String
        Select Case ModoVaciado
            Case TipoVaciadoStacker.Base
                DeStatus = "MSG408"
            Case TipoVaciadoStacker.Completo
                DeStatus = "MSG409"
            Case TipoVaciadoStacker.Amount
                DeStatus = "MSG410"
            Case Else
                DeStatus = "MSG409"
        End Select

        Dim sProcesandoStatus = ""
        ' A one-element list serves as both the final set and the accepted set for this wait.
        Return EnviarComandoConEventos(ListaParametros, {DeStatus},
                                       New List(Of String) From {DeStatus}, TimeOutEventoCorto, sProcesandoStatus, True, TimeOutEventoLargo)

    End Function

    ''' <summary>
    ''' Releases the note recycler with a single-reply wait for MSG454, allowing up to 300 seconds.
    ''' </summary>
    Private Function Comando_SoltarRecicladorBilletes() As String

        Dim ListaParametros As String = ComponerMensajeCash(4,
                                                            ParamInt("input", 1),
                                                            ParamUser)
        Dim respuesta As String = ""
        Return EnviarComando(ListaParametros, "MSG454", respuesta, TimeOutEventoLargo)

    End Function

    ''' <summary>
    ''' Sends the same message as Comando_SoltarRecicladorBilletes, but without the lock and without
    ''' any wait.
    ''' </summary>
    Private Sub Comando_SoltarRecicladorBilletesRaw()

        Dim ListaParametros As String = ComponerMensajeCash(4,
                                                            ParamInt("input", 1),
                                                            ParamUser)
        EnviarComandoRaw(ListaParametros)

    End Sub

    ''' <summary>
    ''' Zeroes the entered total and reports 0 to listeners before opening the open-ended session.
    ''' </summary>
    Private Function Comando_EntradaDineroIniciar() As String

        mTotalDineroEntrado = 0
        zLanzarHayEntradaDinero(ConjuntoDinero.IntegerToDecimal(mTotalDineroEntrado))
        Dim ListaParametros As String = ComponerMensajeCash(1,
                                                            ParamCurrency)
        Dim sProcesandoStatus = ""
        Return EnviarComandoConEventos(ListaParametros, {"MSG400"},
                                       ListaStatus_EntradaDineroIniciar,
                                       TimeOutEventoCorto, sProcesandoStatus, True, TimeOutEnviarComando)

    End Function

    ''' <summary>
    ''' Iniciar y Finalizar en el mismo comando. La transacción se completa.
    ''' Requiere REGISTRY:
    ''' base_dump -> 100 billetes de cada valor 5, 10, 20, 50, 100 y 200.
    ''' default_notes - > 60 uds máximos de cada billete
    ''' </summary>
    Private Function Comando_EntradaDineroIniciarTICKETS(ByVal Cantidad As Decimal) As String

        ' The amount travels with the start command so that the device can close the transaction
        ' itself; the bill number is a fixed text.
        mTotalDineroEntrado = 0
        zLanzarHayEntradaDinero(ConjuntoDinero.IntegerToDecimal(mTotalDineroEntrado))
        Dim CantidadEntera As Integer = ConjuntoDinero.DecimalToInteger(Cantidad)
        Dim ListaParametros As String = ComponerMensajeCash(14,
                                                            ParamCurrency,
                                                            ParamInt("amount", CantidadEntera),
                                                            ParamStr("bill_num", "PayDesk"),
                                                            ParamUser)
        Dim sProcesandoStatus = ""
        Return EnviarComandoConEventos(ListaParametros, {"MSG416"},
                                       ListaStatus_EntradaDineroIniciarConImporte,
                                       TimeOutEventoCorto, sProcesandoStatus, True, TimeOutEnviarComando)

    End Function

    Private Function Comando_EntradaDineroFinalizar() As String

        ' Ends an open-ended session; the wait finishes on MSG401.
        Dim ListaParametros As String = ComponerMensajeCash(2, ParamCurrency)
        Dim sProcesandoStatus = ""
        Return EnviarComandoConEventos(ListaParametros, {"MSG401"},
                                       ListaStatus_EntradaDineroFinalizar,
                                       TimeOutEventoCorto, sProcesandoStatus, True, TimeOutEnviarComando)

    End Function

    Private Function Comando_EntradaDineroFinalizarTICKETS() As String

        ' Ends a session that was started with an amount; the wait finishes on MSG417.
        Dim ListaParametros As String = ComponerMensajeCash(15, ParamUser)
        Dim sProcesandoStatus = ""
        Return EnviarComandoConEventos(ListaParametros, {"MSG417"},
                                       ListaStatus_EntradaDineroFinalizarConImporte,
                                       TimeOutEventoCorto, sProcesandoStatus, True, TimeOutEnviarComando)

    End Function

    ''' <summary>
    ''' Reads seven named registry keys, sent as quoted strings inside params. The reply fills
    ''' MsgServidor.Registry, which ParametrosHardwareValidos reads.
    ''' </summary>
    Private Function Comando_RegistryPedir() As String

        Dim respuesta As String = ""
        Dim CMD As String = ComponerMensajeRegistryPedir(2,
                                                         mOperadorActivo,
                                                         Cadena("amount_dump"),
                                                         Cadena("debug"),
                                                         Cadena("showButtons"),
                                                         Cadena("disable_denominations"),
                                                         Cadena("base_dump"),
                                                         Cadena("default_notes"),
                                                         Cadena("empty_cashbox_startup"))
        Return EnviarComando(CMD, "MSG500", respuesta, TimeOutEventoLargo)

    End Function

    ''' <summary>
    ''' Writes the registry. The fixed zeros match what ParametrosHardwareValidos requires, while
    ''' the denomination lists come from ConjuntoDinero; debug is written but never compared. Here
    ''' the long timeout is the per-event one and the first reply gets 5 seconds, the reverse of the
    ''' payment commands.
    ''' </summary>
    Private Function Comando_RegistryAsignar() As String

        Dim Mensajes As New List(Of String)
        Dim respuesta As String = ""
        Dim ListaParametros As String = ComponerMensajeRegistryAsignar(1,
                                                                       mOperadorActivo,
                                                                       ParamInt("amount_dump", 0),
                                                                       ParamInt("debug", 10),
                                                                       ParamInt("showButtons", 0),
                                                                       ParamDisableDenominations,
                                                                       ParamBaseDump,
                                                                       ParamDefaultNotes,
                                                                       ParamInt("empty_cashbox_startup", 0))
        Return EnviarComandoConEventos(ListaParametros, {"MSG501"},
                                       ListaStatus_RegistryChange,
                                       TimeOutEventoLargo, respuesta, True, TimeOutEnviarComando)

    End Function

#End Region

#End Region

    Private Sub MsgServidor_onEntradaDinero(ByVal CantidadEntera As Integer) _
        Handles MsgServidor.onEntradaDinero

        ' Stores the running total reported by the device and forwards it to listeners as a
        ' decimal.
        mTotalDineroEntrado = CantidadEntera
        zLanzarHayEntradaDinero(ConjuntoDinero.IntegerToDecimal(mTotalDineroEntrado))

    End Sub

    Private Sub MsgServidor_onSalidaDinero(ByVal CantidadEntera As Integer) _
        Handles MsgServidor.onSalidaDinero

        ' Emitimos la salida de dinero por la cantidad real entregada, puede que no coincida con lo ordenado.
        zLanzarHayEntradaDinero(ConjuntoDinero.IntegerToDecimal(CantidadEntera))

    End Sub

    ''' <summary>
    ''' A full inventory from the device replaces the local counts; this is how the result of
    ''' Comando_InventarioTotal reaches ConjuntoDinero.
    ''' </summary>
    Private Sub MsgServidor_onInventoryChange(ByVal Inventory As PayDeskInventory) _
        Handles MsgServidor.onInventoryChange

        SincronizarContabilidad(Inventory)

    End Sub

    ''' <summary>
    ''' Single-unit changes reported by the device adjust one denomination, without a full
    ''' inventory.
    ''' </summary>
    Private Sub MsgServidor_onInventoryChangeOneDenom(ByVal EntradaSalida As Integer) _
        Handles MsgServidor.onInventoryChangeOneDenom

        SincronizarContabilidadPorDenominacion(EntradaSalida)

    End Sub

    ''' <summary>
    ''' Relays the terminal's progress text to this class's own listeners.
    ''' </summary>
    Private Sub MsgServidor_onPinPadMessage(ByVal Msg As String) _
        Handles MsgServidor.onPinPadMessage

        RaiseEvent onPinPadMensaje(Msg)

    End Sub

    ''' <summary>
    ''' When the listener reports that the channel closed with an error, the device is disabled and
    ''' a translated error is kept for callers.
    ''' </summary>
    Private Sub MsgServidor_ComunicacionCerradaConError() _
        Handles MsgServidor.ComunicacionCerradaConError
        Habilitar(False)
        ErrorCreacionDispositivo = String.Format(Traducs.Traduc(19505), "PayDesk")

    End Sub

#Region " CERTIFICADO "

    ''' <summary>
    ''' Accepts a chain with no policy errors and rejects a missing server certificate. In any other
    ''' case it accepts only when the digits in both certificates' common names are non-empty and
    ''' equal. For example, server CN "Unit 0042" and client CN "Node-0042" both give 0042 and are
    ''' accepted.
    ''' </summary>
    Private Function ValidateServerCertificate(sender As Object,
                                               CertificateServer As X509Certificate,
                                               chain As X509Chain,
                                               sslPolicyErrors As SslPolicyErrors) As Boolean

        If sslPolicyErrors = SslPolicyErrors.None Then Return True
        If sslPolicyErrors = SslPolicyErrors.RemoteCertificateNotAvailable Then Return False

        Dim idServer As String = CyteviaID(CertificateServer)
        Dim idCliente As String = CyteviaID(CertificadoCliente)
        If idServer = "" OrElse idCliente = "" OrElse idServer <> idCliente Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Keeps only the digits of the common name, in order. A name with no digits, or a subject with
    ''' no CN, gives empty text, which ValidateServerCertificate rejects.
    ''' </summary>
    Private Function CyteviaID(ByVal certificate As X509Certificate) As String
        Dim s As String = GetCertificateCommonName(certificate)
        Dim sId As String = ""
        For i = 0 To s.Length - 1
            Dim letra = s(i)
            If Char.IsDigit(letra) Then
                sId += letra
            End If
        Next
        Return sId
    End Function

    ''' <summary>
    ''' Splits the subject on commas and returns the value of the first trimmed component that
    ''' starts with CN=. For example, "CN=Unit 7, O=Shop" gives "Unit 7"; with no CN component it
    ''' returns empty text.
    ''' </summary>
    Private Function GetCertificateCommonName(ByVal certificate As X509Certificate) As String
        Dim aCubrir = certificate.Subject.Split({","c}, StringSplitOptions.RemoveEmptyEntries)
        For Each word In aCubrir
            Dim w = word.Trim
            If w.StartsWith("CN=") Then Return w.Substring(3)
        Next

        Return ""
    End Function

#End Region

#Region " STRINGS "

#Region " COMPONER "

    ''' <summary>
    ''' Builds a cash action; the doubled braces in the template are literal braces for
    ''' String.Format. For example, type 11 with ParamCurrency gives
    ''' {"action":"cash","cash":{"type":11,"currency":978}}.
    ''' </summary>
    Private Function ComponerMensajeCash(ByVal Type As Integer,
                                         ParamArray ListaParametros() As String) As String

        Dim Mensaje = "{{""action"":""cash"",""cash"":{{""type"":{0},{1}}}}}"
        Return String.Format(Mensaje, Type, ListaParametrosSecuencial(ListaParametros))

    End Function

    ''' <summary>
    ''' Same shape as ComponerMensajeCash, but under the oper action, for card operations.
    ''' </summary>
    Private Function ComponerMensajeSaimapayOper(ByVal Type As Integer,
                                         ParamArray ListaParametros() As String) As String

        Dim Mensaje = "{{""action"":""oper"",""oper"":{{""type"":{0},{1}}}}}"
        Return String.Format(Mensaje, Type, ListaParametrosSecuencial(ListaParametros))

    End Function


    ''' <summary>
    ''' The parameters go inside a JSON array under params, which fits the quoted key names produced
    ''' by Cadena.
    ''' </summary>
    Private Function ComponerMensajeRegistryPedir(ByVal Type As Integer,
                                                  ByVal sUsuario As String,
                                                  ParamArray ListaParametros() As String) As String

        Dim Mensaje = "{{""action"":""registry"",""registry"":{{""type"":{0},""user"":""{1}"",""params"":[{2}]}}}}"
        Return String.Format(Mensaje, Type, sUsuario, ListaParametrosSecuencial(ListaParametros))

    End Function

    ''' <summary>
    ''' Unlike the read form, the parameters are inserted as name/value members directly after user.
    ''' </summary>
    Private Function ComponerMensajeRegistryAsignar(ByVal Type As Integer,
                                                    ByVal sUsuario As String,
                                                    ParamArray ListaParametros() As String) As String

        Dim Mensaje = "{{""action"":""registry"",""registry"":{{""type"":{0},""user"":""{1}"",{2}}}}}"
        Return String.Format(Mensaje, Type, sUsuario, ListaParametrosSecuencial(ListaParametros))

    End Function

    ''' <summary>
    ''' Joins non-empty fragments with commas, skipping empty or Nothing entries so that optional
    ''' parts, such as a refund's SubDatos, leave no extra comma. For example, "a", "", "b" give
    ''' "a,b".
    ''' </summary>
    Private Function ListaParametrosSecuencial(ParamArray ListaParametros() As String) As String

        Dim y As String = ""
        For Each x In ListaParametros
            If x Is Nothing OrElse x = "" Then Continue For
            If y <> "" Then y += ","
            y += x
        Next

        Return y

    End Function

#End Region

#Region " AÑADIR AL COMANDO "

    ''' <summary>
    ''' Wraps a value in double quotes to form a JSON string; the value is inserted as is, so it
    ''' must not contain quotes.
    ''' </summary>
    Private Function Cadena(ByVal Valor As String) As String

        Return String.Format("""{0}""", Valor)

    End Function

    ''' <summary>
    ''' Produces a JSON member with a bare number, for example "input":1.
    ''' </summary>
    Private Function ParamInt(ByVal Nombre As String, ByVal Valor As Integer) As String

        Return String.Format("""{0}"":{1}", Nombre, Valor)

    End Function

    ''' <summary>
    ''' Produces a JSON member with a quoted value inserted as is, for example "bill_num":"text".
    ''' </summary>
    Private Function ParamStr(ByVal Nombre As String, ByVal Valor As String) As String

        Return String.Format("""{0}"":""{1}""", Nombre, Valor)

    End Function

    Private Function ParamCurrency() As String

        Return ParamInt("currency", CurrencyISO_Code)

    End Function

    ''' <summary>
    ''' Names the active operator in cash messages that need a user.
    ''' </summary>
    Private Function ParamUser() As String

        Return ParamStr("user", mOperadorActivo)

    End Function

    ''' <summary>
    ''' Describes payout units as an inventory object. Only positive counts are listed and all are
    ''' marked usable; for example, 2 units of 50 give {"value":50,"number":2,"usable":1}. The
    ''' currency is repeated inside the object.
    ''' </summary>
    Private Function ParamInventory(ByVal Mx As List(Of ClsDineroCajonAutomatico)) As String

        Dim s = ""
        For Each mx1 In Mx
            If mx1.TotalUds <= 0 Then Continue For
            If s <> "" Then s += ","
            s += String.Format("{{""value"":{0},""number"":{1},""usable"":1}}", mx1.ValorInteger, mx1.TotalUds)
        Next

        Return String.Format("""inventory"":{{{0},""denominations"":[{1}]}}", ParamCurrency, s)

    End Function

    ''' <summary>
    ''' Lists the values of disabled denominations as a JSON number array. For example, with 1 and 2
    ''' disabled it gives "disable_denominations":[1,2], and with none disabled it gives an empty
    ''' array.
    ''' </summary>
    Private Function ParamDisableDenominations() As String

        Dim s = ""
        For Each p In ConjuntoDinero.ListaDinero
            If Not p.Deshabilitar Then Continue For
            If s <> "" Then s += ","
            s &= p.ValorInteger
        Next

        Return String.Format("""{0}"":[{1}]", "disable_denominations", s)

    End Function

    ''' <summary>
    ''' Includes note denominations only, each with its float units from FondoCajaUds;
    ''' ParametrosHardwareValidos compares the same numbers against base_dump.
    ''' </summary>
    Private Function ParamBaseDump() As String

        Dim s = ""
        For Each p In ConjuntoDinero.ListaDinero
            If Not p.EsBillete Then Continue For
            If s <> "" Then s += ","
            s += String.Format("{{""value"":{0},""number"":{1}}}", p.ValorInteger, p.FondoCajaUds)
        Next

        Return String.Format("""base_dump"":[{0}]", s)

    End Function

    ''' <summary>
    ''' Includes note denominations only, each with its maximum units; the constructor sums these
    ''' same values against the 70-unit limit.
    ''' </summary>
    Private Function ParamDefaultNotes() As String

        Dim s = ""
        For Each p In ConjuntoDinero.ListaDinero
            If Not p.EsBillete Then Continue For
            If s <> "" Then s += ","
            s += String.Format("{{""value"":{0},""number"":{1}}}", p.ValorInteger, p.AlarmaDeMaximoUds)
        Next

        Return String.Format("""default_notes"":[{0}]", s)

    End Function

#End Region

#End Region

#Region " ENVIAR COMANDO "

    ''' <summary>
    ''' Recodifica operaciones que devuelven el error MSG104 o MSG100 o MSG101.
    ''' Para el MSG101 requiere una espera > 3 sg. Por tanto, no dejaremos que se
    ''' escape el control a esta función sino hemos dado opción a espera > 3 sg.
    ''' En otro caso quedaría el proceso repitiendo continuamente los comandos
    ''' de inventario, a velocidad superior a un segundo.
    ''' </summary>
    Private Function EnviarComando(ByVal Comando As String,
                                   ByVal CodigoRespuestaEsperado As String,
                                   ByRef ProcesandoStatus As String,
                                   Optional ByVal TimeOut As Integer = TimeOutEnviarComando) As String

        ' Repeats the send while the last status is one HayQueRepetirComando treats as retryable,
        ' up to 30 attempts. The pauses inside that check space the attempts: 1 s for MSG100,
        ' MSG101 and MSG104, and 200 ms for MSG118. The error from the last attempt is returned.
        Dim ErrorComando As String = ""

        Dim ReintentarComando As Boolean
        Dim nº As Integer
        Do
            ErrorComando = EnviarComando_Interno(Comando, CodigoRespuestaEsperado, ProcesandoStatus, TimeOut)
            ReintentarComando = HayQueRepetirComando(ProcesandoStatus, True)
            nº += 1
        Loop While ReintentarComando And nº < 30

        Return ErrorComando

    End Function

    ''' <summary>
    ''' Sends one command and waits for a single expected code. Setting mSalirBucleEventos and
    ''' pumping messages first lets any wait loop still running in ProcesarCadenaRespuestas finish
    ''' before the lock is taken.
    ''' </summary>
    Private Function EnviarComando_Interno(ByVal Comando As String,
                                           ByVal CodigoRespuestaEsperado As String,
                                           ByRef ProcesandoStatus As String,
                                           Optional ByVal TimeOut As Integer = TimeOutEnviarComando) As String

        mSalirBucleEventos = True
        System.Windows.Forms.Application.DoEvents()

        ' Si enviamos muy rápido en el mismo canal mezclaremos capas de comandos.
        SyncLock mObjetoBloqueoEnviarComando

            Log("CMD: " + Comando)

            ' Each frame is a leading space followed by the JSON text, encoded as ASCII, so any
            ' non-ASCII character, such as an accented operator name, is sent as '?'.
            Dim ByteAEnviar() As Byte = Encoding.ASCII.GetBytes(" " + Comando)

            Try

                ' Marked before writing so that a reply arriving immediately is taken as the
                ' answer to this command; the Finally clears the mark on every exit, including
                ' errors.
                MsgServidor.MarcarEsperoMensajeRespuesta()
                CanalAutenticado.Write(ByteAEnviar, 0, ByteAEnviar.Length)
                CanalAutenticado.Flush()
                Return MsgServidor.ProcesarMensajeConTimeOut(CodigoRespuestaEsperado, TimeOut,
                                                                    ProcesandoStatus, False)

            Catch ex As Exception
                Dim sError As String = "ERROR: " + ex.Message
                zLogPerifericos.Add("PAYDESK EXCEPTION ERROR EnviarComando_Interno: " + ex.Message)
                Return sError

            Finally
                MsgServidor.MarcarHeProcesadoMensaje()

            End Try

        End SyncLock

    End Function

    Private Function EnviarComandoConEventos(ByVal Comando As String,
                                             ByVal CodigosRespuestaFinal() As String,
                                             ByVal ListasRespuestasValidas As List(Of String),
                                             ByVal TimeOutEvento As Integer,
                                             ByRef ProcesandoStatus As String,
                                             Optional ByVal IgnorarErrorTimeoutEvento As Boolean = True,
                                             Optional ByVal TimeOutComando As Integer = TimeOutEnviarComando) As String

        ' Uses the same retry rule as EnviarComando, wrapped around the multi-event wait.
        Dim sError As String = ""

        Dim ReintentarComando As Boolean
        Dim nº As Integer
        Do
            sError = EnviarComandoConEventos_Interno(Comando, CodigosRespuestaFinal,
                                                     ListasRespuestasValidas,
                                                     TimeOutEvento, ProcesandoStatus,
                                                     IgnorarErrorTimeoutEvento, TimeOutComando)
            ReintentarComando = HayQueRepetirComando(ProcesandoStatus, True)
            nº += 1
        Loop While ReintentarComando And nº < 30

        Return sError

    End Function

    ''' <summary>
    ''' Works like EnviarComando_Interno, but waits through ProcesarCadenaRespuestas, which keeps
    ''' reading events until a final code arrives. The lock is held for the whole wait, so another
    ''' sender first breaks this loop through mSalirBucleEventos and then takes the lock.
    ''' </summary>
    Private Function EnviarComandoConEventos_Interno(ByVal Comando As String,
                                                     ByVal CodigosRespuestaFinal() As String,
                                                     ByVal ListasRespuestasValidas As List(Of String),
                                                     ByVal TimeOutEvento As Integer,
                                                     ByRef ProcesandoStatus As String,
                                                     Optional ByVal IgnorarErrorTimeoutEvento As Boolean = True,
                                                     Optional ByVal TimeOutComando As Integer = TimeOutEnviarComando) As String

        mSalirBucleEventos = True
        System.Windows.Forms.Application.DoEvents()

        ' Si enviamos muy rápido en el mismo canal mezclaremos capas de comandos.
        SyncLock mObjetoBloqueoEnviarComando

            Log("CMD: " + Comando)

            Dim ByteAEnviar() As Byte = Encoding.ASCII.GetBytes(" " + Comando)

            Try

                MsgServidor.MarcarEsperoMensajeRespuesta()
                CanalAutenticado.Write(ByteAEnviar, 0, ByteAEnviar.Length)
                CanalAutenticado.Flush()
                Return ProcesarCadenaRespuestas(CodigosRespuestaFinal, ListasRespuestasValidas,
                                                TimeOutEvento, ProcesandoStatus,
                                                IgnorarErrorTimeoutEvento, TimeOutComando)

            Catch ex As Exception
                Dim sError As String = "ERROR: " + ex.Message
                zLogPerifericos.Add("PAYDESK EXCEPTION ERROR EnviarComandoConEventos_Interno: " + ex.Message)
                Return sError

            Finally
                MsgServidor.MarcarHeProcesadoMensaje()

            End Try

        End SyncLock

    End Function

    ''' <summary>
    ''' Bucle que se encarga de finalizar un comando bloqueante, atendiendo a varios tipos de eventos.
    ''' </summary>
    ''' <remarks>
    ''' Si en la lista de respuestas no se envía el mismo valor que se acalra como Status en la parte inicial
    ''' del bucle el bucle nunca finaliza.
    ''' </remarks>
    Private Function ProcesarCadenaRespuestas(ByVal CodigosRespuestaFinal() As String,
                                              ByVal ListasRespuestasValidas As List(Of String),
                                              ByVal TimeOutEvento As Integer,
                                              ByRef ProcesandoStatus As String,
                                              Optional ByVal IgnorarErrorTimeoutEvento As Boolean = True,
                                              Optional ByVal TimeOutComando As Integer = TimeOutEnviarComando) _
                                              As String

        Dim sError As String

        Try

            ' The first wait uses TimeOutComando and always reports a timeout as an error; only
            ' the later per-event waits may ignore one.
            sError = MsgServidor.ProcesarMensajeConTimeOut(ListasRespuestasValidas, TimeOutComando,
                                                           ProcesandoStatus, False)
            MsgServidor.MarcarHeProcesadoMensaje()

            ' Cleared only after the first reply, so a send or ComunicacionFinalizar that sets it
            ' while the loop runs ends the wait. For example, an inventory request waits up to 5 s
            ' for a first code, then loops in 100 ms steps until MSG405 arrives or such a break
            ' occurs.
            mSalirBucleEventos = False
            Do While Not mSalirBucleEventos AndAlso sError = "" AndAlso Not ValorEnLista(MsgServidor.Status.status, CodigosRespuestaFinal)

                MsgServidor.MarcarEsperoMensajeRespuesta()
                sError = MsgServidor.ProcesarMensajeConTimeOut(ListasRespuestasValidas, TimeOutEvento, ProcesandoStatus, IgnorarErrorTimeoutEvento)
                MsgServidor.MarcarHeProcesadoMensaje()
                ' Pumping messages inside the loop lets the UI, and any call it triggers, run
                ' while the device works; such a call can set mSalirBucleEventos and end this
                ' loop.
                System.Windows.Forms.Application.DoEvents()

            Loop

        Catch ex As Exception
            Dim sError2 As String = "ERROR: " + ex.Message
            zLogPerifericos.Add("PAYDESK EXCEPTION ERROR ProcesarCadenaRespuestas: " + ex.Message)
            Return sError2

        Finally
            ' Runs on the normal path too, so the awaited-reply mark never outlasts this wait.
            MsgServidor.MarcarHeProcesadoMensaje()

        End Try

        Return sError

    End Function

    ''' <summary>
    ''' Linear search through the list; an empty list never matches.
    ''' </summary>
    Private Function ValorEnLista(ByVal sValor As String, ByVal Lista As IEnumerable(Of String)) As Boolean

        For Each v In Lista
            If sValor = v Then Return True
        Next

        Return False

    End Function

    ''' <summary>
    ''' Flags any running wait to stop, then writes outside the lock without waiting for a reply;
    ''' the Raw command variants use this.
    ''' </summary>
    Private Sub EnviarComandoRaw(ByVal Comando As String)

        mSalirBucleEventos = True
        System.Windows.Forms.Application.DoEvents()

        Log("CMD: " + Comando)

        Dim ByteAEnviar() As Byte = Encoding.ASCII.GetBytes(" " + Comando)
        CanalAutenticado.Write(ByteAEnviar, 0, ByteAEnviar.Length)
        CanalAutenticado.Flush()

    End Sub

    ''' <summary>
    ''' Decides on a retry from the last status alone. RealizarEspera adds the pause, and every
    ''' caller in this class passes True.
    ''' </summary>
    Private Function HayQueRepetirComando(ByVal ProcesandoStatus As String,
                                          Optional ByVal RealizarEspera As Boolean = False) As Boolean

        ' Operación en progreso, Recicladores ocupados, Acceso denegado.
        If ProcesandoStatus = "MSG100" _
        OrElse ProcesandoStatus = "MSG101" _
        OrElse ProcesandoStatus = "MSG104" Then

            If RealizarEspera Then Threading.Thread.Sleep(1000)
            Log("REINTENTO POR: " + ProcesandoStatus)
            Return True

        ElseIf ProcesandoStatus = "MSG118" Then
            ' Recién habilitado, los recicladores no todos han finalizado de inicializar.
            If RealizarEspera Then Threading.Thread.Sleep(200)
            Log("REINTENTO POR: " + ProcesandoStatus)
            Return True

        End If

        Return False

    End Function

#End Region

#Region " PROPIEDADES "

    ''' <summary>
    ''' Clears the stored error only when a collection starts, so errors from later steps of the
    ''' same collection are still reported.
    ''' </summary>
    Public Overrides Function DameErrorCobro(ByVal tipo As EstadoProcesoCobro) As String
        If tipo = EstadoProcesoCobro.IniciarProceso Then
            MsgServidor.MensajeErrorInicializar()
        End If
        Return MsgServidor.MensajeErrorProceso()
    End Function

    ''' <summary>
    ''' Reads the stored error without clearing it.
    ''' </summary>
    Public Overrides Function DameErrorPago() As String
        Return MsgServidor.MensajeErrorProceso()
    End Function

#End Region

#Region " COMMANDOS "

    Private Shared UltimaOperacionFueCMD As Boolean

    Public Shared Sub Log(ByVal sMensaje As String)
    End Sub

#End Region

#Region " PINPAD "
    ''' <summary>
    ''' Result of a card operation: error text, empty on success, plus the ticket data. A missing
    ''' ticket with no error becomes an error, so callers can rely on Info when CadError is empty;
    ''' any error is logged.
    ''' </summary>
    Public Class RespuestaPinPad
        Public CadError As String
        Public Info As PayDeskTicket

        Public Sub New(ByVal xCadError As String, ByVal xInfo As PayDeskTicket)
            MyBase.New()
            If xCadError = "" AndAlso xInfo Is Nothing Then
                xCadError = "PayDeskTicket NULL"
            End If
            If xCadError <> "" Then zLogPerifericos.Add("PAYDESK ERROR RespuestaPinPad: " + xCadError)
            CadError = xCadError
            Info = xInfo
        End Sub

    End Class

    ''' <summary>
    ''' These values are sent as the oper type through ComponerMensajeSaimapayOper.
    ''' </summary>
    Private Enum TipoOperacionPinPad
        Cobrar = 1
        Devolución = 2
        Totalizacion = 3
        ObtenerTicketOperacion = 4
    End Enum

    ''' <summary>
    ''' These values are sent as the input of the note-emptying command, and each one selects the
    ''' final status in Comando_VaciarRecicladorBilletes.
    ''' </summary>
    Private Enum TipoVaciadoStacker
        Completo = 1 ' Fondo de Caja = 0 en todos los billetes permitidos.
        Base = 3     ' Fondo de Caja inicial para cada uno.
        Work = 5     ' Uds máxima recomendados establecidos en fondo de caja.
        Amount = 7   ' Vacía hasta tener la cantidad indicada en MAXIMA DISPOSICIÓN todas las denominaciones permitidas.
    End Enum
#End Region

    ''' <summary>
    ''' Runs a card charge and always ends with onPinPadFinalProceso and a RespuestaPinPad built
    ''' from MsgServidor.Ticket, even when the device is inactive or an error occurs. A reply that
    ''' reports success with amount_emv 0 is turned into an error and logged with the ticket total.
    ''' </summary>
    Public Function PinPadCobrar(ByVal Cantidad As Decimal,
                                 ByVal TextoOperacion As String) As RespuestaPinPad

        Dim sError As String = ""
        Dim CantidadEntera As Integer

        If mActivo Then

            Try
                RaiseEvent onPinPadInicioProceso()
                RaiseEvent onPinPadMensaje(Traducs.Traduc(10226)) ' Iniciando PinPad.
                CantidadEntera = ConjuntoDinero.DecimalToInteger(Cantidad)
                sError = Comando_PinPadOperar(TipoOperacionPinPad.Cobrar, CantidadEntera, TextoOperacion)
            Catch ex As Exception
                sError = ex.Message
                zLogPerifericos.Add("PAYDESK EXCEPTION ERROR PinPadCobrar: " + ex.Message)
            End Try

        Else
            sError = "PINPAD NO ACTIVO"

        End If

        If sError = "" AndAlso MsgServidor.Ticket.amount_emv = 0 Then
            sError = "VENTA INCORRECTA (#0)"
            zLogPerifericos.Add(String.Format("FALSO POSITIVO SAIMAPAY. Venta importe {0}.", MsgServidor.Ticket.amount_total))
        End If

        RaiseEvent onPinPadFinalProceso(String.IsNullOrEmpty(sError))

        Return New RespuestaPinPad(sError, MsgServidor.Ticket)

    End Function

    ''' <summary>
    ''' Refunds an earlier card transaction identified by its id and date, with the date sent in
    ''' yyyy-MM-ddTHH:mm:ss form. Unlike PinPadCobrar, a successful result is not cross-checked
    ''' against amount_emv.
    ''' </summary>
    Public Function PinPadDevolucion(ByVal CantidadPositiva As Decimal,
                                     ByVal TextoOperacion As String,
                                     idTransacADevolver As String, dateTransacADevolver As DateTime) As RespuestaPinPad

        Dim sError As String = ""
        Dim CantidadEntera As Integer
        Dim fechaDevolver As String

        If mActivo Then

            Try
                RaiseEvent onPinPadInicioProceso()
                RaiseEvent onPinPadMensaje(Traducs.Traduc(10226)) ' Iniciando PinPad.
                CantidadEntera = ConjuntoDinero.DecimalToInteger(CantidadPositiva)
                fechaDevolver = dateTransacADevolver.ToString("yyyy-MM-ddTHH:mm:ss")
                sError = Comando_PinPadOperar(TipoOperacionPinPad.Devolución, CantidadEntera, TextoOperacion, idTransacADevolver, fechaDevolver)
            Catch ex As Exception
                sError = ex.Message
                zLogPerifericos.Add("PAYDESK EXCEPTION ERROR PinPadDevolucion: " + ex.Message)
            End Try

        Else
            sError = "PINPAD NO ACTIVO"

        End If

        RaiseEvent onPinPadFinalProceso(String.IsNullOrEmpty(sError))

        Return New RespuestaPinPad(sError, MsgServidor.Ticket)

    End Function

    Public Sub PinPadImprimirRecibo()

    End Sub

#Region "VARIABLES OBSOLETAS"

    ''' <summary>
    ''' Records whether the open cash-in started with an amount; EntradaDineroFinalizar reads it to
    ''' choose the finish command.
    ''' </summary>
    Private EntradaDineroTICKETS As Boolean
    ''' <summary>
    ''' Running total of entered money in integer units. The entry events set it, and it is reset
    ''' when a cash-in or a cash payout starts.
    ''' </summary>
    Private mTotalDineroEntrado As Integer

#End Region

End Class
