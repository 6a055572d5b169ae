' Drives an automatic cash machine through a web-service proxy (BBS) and keeps the base class's
' money set (ConjuntoDinero) in step with the machine's inventory. The constructor builds the
' proxy and an event listener, waits for a stable machine state and for the first pushed event,
' then loads denominations and counts. Each cash operation (deposit, change, payout, collect,
' reset, cleaning) sends a request and, when it is asynchronous, polls a completion flag that the
' matching BBS_*Completed handler sets, pumping Application.DoEvents and leaving early when the
' listener reports a network error. The public xEvento* methods take device-pushed values such as
' amount entered, status and dispensed units, and update the shared fields and the money set.
' Counts are snapshotted before an operation and then rebuilt from that snapshot plus the cash the
' operation reports.
Imports System.Threading
Imports Perifericos.com.glory.fcc.service

Public Class HAL_CashInfinity
    Inherits HAL_CajonAutomatico

    ''' <summary>
    ''' Physical model chosen at construction; it selects the Ci10 or Ci5 branch in VaciarStacker
    ''' and zFCC_CollectOperation, and makes zFCC_UnlockUnit a no-op that returns True for Ci5.
    ''' </summary>
    Private _ModeloInfinity As ModeloFisicoInfinity
    ''' <summary>
    ''' WithEvents so the BBS_*Completed handlers below run for the asynchronous operations. It is
    ''' set to Nothing after a failed construction or by LiberarRecursos, and most public operations
    ''' return early when it is Nothing.
    ''' </summary>
    Protected WithEvents BBS As BrueBoxService
    ''' <summary>
    ''' Listener whose ActividadRedError result every wait loop checks; while it is Nothing,
    ''' ActividadRedError reports a network error.
    ''' </summary>
    Protected mGestorEventos As HAL_CashInfinityEventHandler = Nothing
    ''' <summary>
    ''' Counter added to the file-time prefix in zFCC_GetSequenceNumber; idNumber plays the same
    ''' role in zFCC_GetID.
    ''' </summary>
    Private seqNumber As Integer
    Private idNumber As Integer
    ''' <summary>
    ''' Default service endpoint, replaced in the constructor by one built from the Infinity_FCC_IP
    ''' column when that column is not empty.
    ''' </summary>
    Private Config_FCC As String = "http://192.168.0.25/axis2/services/BrueBoxService"
    ''' <summary>
    ''' Host and port sent to the device in RegisterEvent and UnRegisterEvent requests; the port
    ''' stays a string and is parsed with CIntBdp only for the listener's constructor.
    ''' </summary>
    Private Config_POSEVENTS As String = "192.168.0.10"
    Private Config_PORTEVENTS As String = "55561"
    ''' <summary>
    ''' Currency code written into every denomination that zInfinity_NewDenomination builds.
    ''' </summary>
    Private sCC As String = "EUR"
    ''' <summary>
    ''' Last machine state, written by status polls, by the reset and change completion handlers and
    ''' by xEventoAsignaStatus; the stability waits and EntradaDineroIniciar read it.
    ''' </summary>
    Private mLastCodeStatus As STATUS_CODE
    ''' <summary>
    ''' Last result code; zInifiniyCadenaError turns it into user text, so it has to be current when
    ''' an operation's error is built.
    ''' </summary>
    Private mLastErrorCode As FCC_STATUS_CODE
    ''' <summary>
    ''' Integer amount last pushed through xEventoAsignarCantidad; ConjuntoDinero converts it to a
    ''' decimal when it is reported or compared with a price.
    ''' </summary>
    Private mValorEntrado As Integer
    ''' <summary>
    ''' Set by xEventoActividadRed; InicializaEnlaceDispositivo fails unless this becomes True
    ''' within 22 seconds.
    ''' </summary>
    Private mEventosInicializados As Boolean
    ''' <summary>
    ''' True once a listener exists; the constructor retries the link only in that case, and
    ''' LiberarRecursos sends an unregister only while it is True.
    ''' </summary>
    Private mEventosRegistrados As Boolean
    ''' <summary>
    ''' True from EntradaDineroIniciar to EntradaDineroFinalizar; while it holds,
    ''' zFCC_UpdateInventory skips the device query and deposit events change the money set.
    ''' </summary>
    Private mRealizandoEntradaDinero As Boolean
    ''' <summary>
    ''' Each completion flag starts True, meaning nothing is pending; the sender sets it False just
    ''' before the asynchronous call and the matching handler sets it True after storing its
    ''' results.
    ''' </summary>
    Private mChangeOperationCompleted As Boolean = True
    Private mResultChangeOperation As ChangeResponseType
    Private mCashOutOperationCompleted As Boolean = True
    Private mResultCashOutOperation As CashoutResponseType
    Private mCollectOperationCompleted As Boolean = True
    Private mResultCollectOperation As CollectResponseType
    Private mResultCollectCode As COLLECT_RESPONSE
    Private mResetOperationCompleted As Boolean = True
    Private mReturnCashOperationCompleted As Boolean = False
    ''' <summary>
    ''' Money-set total at deposit start; EntradaDineroFinalizar subtracts it to get what deposit
    ''' events added.
    ''' </summary>
    Private mTotalDineroInicioEntrada As Decimal
    ''' <summary>
    ''' Target payout amount; xEventoEsperandoRetiradaEfectivo compares mDispenseAmount against it,
    ''' and it stays 0 when an operation pays nothing out.
    ''' </summary>
    Private mDesiredDispenseAmount As Integer
    Private mDispenseAmount As Integer = 0
    ''' <summary>
    ''' Units dispensed per integer denomination, built by xEventoDispenseDetail; it is used for
    ''' accounting when an operation ends without a result object.
    ''' </summary>
    Private mDispenseDetail As Dictionary(Of Integer, Integer)
    ''' <summary>
    ''' Set when the device waits for cash removal after paying the full target, which lets
    ''' zFCC_CashChangeOperationWaitToEnd stop waiting before the change completion arrives.
    ''' </summary>
    Private mDispenseOperationCompletadaPeroSinRecogerUltimosBilletes As Boolean = True
    ''' <summary>
    ''' Raised by xEventoEsperandoRetiradaEfectivo and consumed on the polling side by
    ''' CheckMostrarMensajeRecogerDinero, so the notice is shown from the waiting loop.
    ''' </summary>
    Private mMostrarMensajeRecogerDinero As Boolean
    ''' <summary>
    ''' Text of the last failed inventory refresh; while it is not empty the next refresh is forced,
    ''' and EntradaDineroIniciar refuses to start.
    ''' </summary>
    Private mErrorInventario As String = ""

    ''' <summary>
    ''' Non-forced LogAdd messages are written only while this is True.
    ''' </summary>
    Public Shared LogProfundo As Boolean = False
    Public Shared ModoRapido As Boolean = False
    ''' <summary>
    ''' When True, the constructor resets the machine after building the link, even if the link
    ''' failed.
    ''' </summary>
    Public Shared ResetInicial As Boolean = False

    ''' <summary>
    ''' Steps run in order: read the configuration overrides, bring up the link (retried once),
    ''' optionally reset, enable, then load denominations, counts and the device clock. Failures are
    ''' stored in ErrorCreacionDispositivo and resources are released, so callers check that string
    ''' rather than catching exceptions.
    ''' </summary>
    Public Sub New(nDecimales As Integer, drCajonAutomatico As DataRow, DrMonedas As DataRow(), Modelo As ModeloFisicoInfinity)
        MyBase.New(nDecimales, drCajonAutomatico)
        _ModeloInfinity = Modelo
        mModoRecaudacion = ClsConjuntoDinero.ModoRecaudacion.EnviarAlStacker
        mAdmiteBackOffice = True

        FormEspera.MostrarMensaje("INICIALIZANDO CASH-INFINITY")

        Try
            ' A DBNull column makes CStr or CInt throw, which lands in the first Catch with the
            ' device marked as failed.
            Dim sIpFcc As String = CStr(drCajonAutomatico("Infinity_FCC_IP"))
            Dim sIpEventos As String = CStr(drCajonAutomatico("Infinity_Events_IP"))
            Dim iPuertoEventos As Integer = CInt(drCajonAutomatico("Infinity_Events_Port"))

            ' Empty values keep the defaults; for example, port 0 leaves Config_PORTEVENTS
            ' unchanged.
            If sIpFcc <> "" Then
                Config_FCC = String.Format("http://{0}/axis2/services/BrueBoxService", sIpFcc)
            End If
            If sIpEventos <> "" Then
                Config_POSEVENTS = sIpEventos
            End If
            If iPuertoEventos <> 0 Then
                Config_PORTEVENTS = CStr(iPuertoEventos)
            End If

            ErrorCreacionDispositivo = InicializaEnlaceDispositivo()
            ' The second attempt runs only when the first one failed after the listener was
            ' created, for example when no event arrived in time; failures before that point are
            ' not retried.
            If ErrorCreacionDispositivo <> "" AndAlso mEventosRegistrados Then
                ErrorCreacionDispositivo = InicializaEnlaceDispositivo()
            End If
        Catch ex As Exception
            LogAdd(String.Format("New_EXCEPCIÓN 1: {0}", ex.Message), True)
            ErrorCreacionDispositivo = String.Format(Traducs.Traducs.Traduc(19489), "CASH-INFINITY", ex.Message)
        End Try

        If ResetInicial Then
            ' The returned error text is discarded here; zFCC_Reset catches its own exceptions,
            ' including those from a Nothing BBS.
            zFCC_Reset()
        End If

        If ErrorCreacionDispositivo = "" Then
            Try
                ErrorCreacionDispositivo = Habilitar(True)
                ' Denominations, hardware configuration and the clock are set up only when the
                ' drawer ended up active.
                If mActivo Then
                    InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
                    ConfiguraConjuntoMonedasEnHardware()
                    ' The device clock is set to local time and its boolean result is ignored.
                    zFCC_AdjustTimeRequestType(Date.Now)
                End If
            Catch ex As Exception
                ' The device is marked inactive and BBS is set to Nothing so later public calls
                ' take their early-return branches.
                mActivo = False
                LiberarRecursos()
                BBS = Nothing
                ErrorCreacionDispositivo = String.Format(Traducs.Traducs.Traduc(19491), "CASH-INFINITY", ex.Message)
                LogAdd(String.Format("New_EXCEPCIÓN 2: {0}", ex.Message), True)
            End Try
        Else
            LiberarRecursos()
        End If

        ' Reached on every path, because both Try blocks catch and the failure paths only set
        ' ErrorCreacionDispositivo.
        FormEspera.Ocultar()
    End Sub

    ''' <summary>
    ''' Returns "" on success or user text on failure. It ends any existing listener and proxy
    ''' first, which makes it safe to call twice from the constructor. It then checks status, waits
    ''' for stability, resets any stable state other than IDLE, and waits for the first event.
    ''' </summary>
    Private Function InicializaEnlaceDispositivo() As String
        Try
            mEventosRegistrados = False
            mEventosInicializados = False

            If mGestorEventos IsNot Nothing Then
                mGestorEventos.FinalizarProceso()
                mGestorEventos = Nothing
                Thread.Sleep(1000)
            End If

            If BBS IsNot Nothing Then
                BBS.Dispose()
                BBS = Nothing
            End If

            ' The listener gets this instance and the numeric port; a port string that does not
            ' parse gives 0 through CIntBdp.
            BBS = New BrueBoxService(Config_FCC)
            mGestorEventos = New HAL_CashInfinityEventHandler(Me, CIntBdp(Config_PORTEVENTS, 0))
            Thread.Sleep(1000)
            mEventosRegistrados = True

            mLastErrorCode = zFCC_GetStatus(mLastCodeStatus, False)
            ' A non-SUCCESS result (UNKNOWN, when the call threw) aborts before any waiting.
            If mLastErrorCode <> FCC_STATUS_CODE.SUCCESS Then
                Return String.Format(Traducs.Traducs.Traduc(19505), "FCC DE CASH-INFINITY")
            End If

            ' The returned text is ignored; the wait refreshed mLastCodeStatus, and the checks
            ' below read that value.
            EsperarEstadoEstableOperacion(30000)

            If mLastCodeStatus = STATUS_CODE.xERROR Then
                Return String.Format(Traducs.Traducs.Traduc(19506), "CASH-INFINITY")
            End If
            If mLastCodeStatus = STATUS_CODE.ERROR_RECOVERY Then
                Return String.Format(Traducs.Traducs.Traduc(22610), "CASH-INFINITY")
            End If
            If Not EsEstadoEstable(TipoAccion.Operacion, mLastCodeStatus) Then
                Return EsEstadoEstableMensaje(TipoAccion.Operacion, mLastCodeStatus)
            End If

            Dim FechaLimite As Date
            ' Only DEPOSIT_WAIT or WAITREPLENISH can reach here, since other states returned
            ' above; both are reset so the machine starts IDLE.
            If mLastCodeStatus <> STATUS_CODE.IDLE Then
                Dim sErrorReset As String = zFCC_Reset()
                If sErrorReset <> "" Then
                    Return sErrorReset
                End If
            End If

            FechaLimite = Date.Now.AddMilliseconds(22000)
            ' Messages are pumped while waiting so that the first event can set
            ' mEventosInicializados through xEventoActividadRed; the limit is 22 seconds.
            While Date.Now < FechaLimite AndAlso Not mEventosInicializados
                Application.DoEvents()
                Thread.Sleep(50)
            End While

            If Not mEventosInicializados Then
                Return Traducs.Traducs.Traduc(19508) & vbCrLf & Traducs.Traducs.Traduc(22602)
            End If

            Return ""
        Catch ex As Exception
            LogAdd(String.Format("InicializaEnlaceDispositivo_EXCEPCIÓN: {0}", ex.Message), True)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Returns False both on an exception and when the device result is not "0".
    ''' </summary>
    Public Function RegistraEventos() As Boolean
        Try
            Return zFCC_RegisterEvent()
        Catch ex As Exception
            LogAdd(String.Format("RegistraEventos_EXCEPCIÓN: {0}", ex.Message), True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The outcome is stored in ErrorCreacionDispositivo, so a failed reset also makes
    ''' DameErrorCobro and DameErrorPago return it until a later reset clears it. Success needs the
    ''' reset call, a clean result code from its completion, and an IDLE state after the wait.
    ''' </summary>
    Public Overrides Function Reiniciar() As String
        If BBS Is Nothing Then Return ""

        FormEspera.MostrarMensaje(String.Format(Traducs.Traducs.Traduc(19510), "CASH-INFINITY"))
        Try
            ErrorCreacionDispositivo = zFCC_Reset()
            If ErrorCreacionDispositivo <> "" Then
                ErrorCreacionDispositivo = Traducs.Traducs.Traduc(19511) & vbCrLf & ErrorCreacionDispositivo
            End If
            If ErrorCreacionDispositivo = "" Then
                ' zFCC_Reset returns "" even when the device reports a failure, so the code stored
                ' by BBS_ResetOperationCompleted is checked here.
                ErrorCreacionDispositivo = zInifiniyCadenaError(Traducs.Traducs.Traduc(19511))
            End If
            If ErrorCreacionDispositivo = "" Then
                EsperarEstadoEstableOperacion(30000)
                If mLastCodeStatus <> STATUS_CODE.IDLE Then
                    ' For example, a machine left in DEPOSIT_WAIT produces "STAUS CODE: 3" after
                    ' the translated prefix.
                    ErrorCreacionDispositivo = Traducs.Traducs.Traduc(19511) & vbCrLf & String.Format("STAUS CODE: {0}", CInt(mLastCodeStatus))
                End If
                ' Counts are refreshed even when the IDLE check failed.
                RellenaContabilidad(False)
            End If
        Catch ex As Exception
            LogAdd(String.Format("Reiniciar_EXCEPCIÓN: {0}", ex.Message), True)
            ErrorCreacionDispositivo = Traducs.Traducs.Traduc(19511) & " - " & ex.Message
        End Try
        FormEspera.Ocultar()

        Return ErrorCreacionDispositivo
    End Function

    ''' <summary>
    ''' Sends a reset asynchronously and polls the flag set by BBS_ResetOperationCompleted. It
    ''' returns "TIMEOUT" after 60 seconds, translated text when the event link reports a network
    ''' error, the exception message on failure, and "" otherwise without looking at the result
    ''' code.
    ''' </summary>
    Private Function zFCC_Reset() As String
        Try
            Dim Peticion As New ResetRequestType()
            Peticion.Id = zFCC_GetID()
            Peticion.SeqNo = zFCC_GetSequenceNumber()

            ' The flag is cleared before the call so that a completion from an earlier reset
            ' cannot end this wait.
            mResetOperationCompleted = False
            BBS.ResetOperationAsync(Peticion)

            Dim FechaLimite As Date = Date.Now.AddMilliseconds(60000)
            While Not mResetOperationCompleted
                If Date.Now > FechaLimite Then
                    Return "TIMEOUT"
                End If
                Thread.Sleep(100)
                Application.DoEvents()
                If ActividadRedError() Then
                    Return Traducs.Traducs.Traduc(22603)
                End If
            End While

            Return ""
        Catch ex As Exception
            LogAdd(String.Format("zFCC_Reset_EXCEPCIÓN: {0}", ex.Message), True)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Cleaning cycle through ReturnCash with option type 2, followed by an inventory refresh.
    ''' An exception is logged and its message is returned.
    ''' </summary>
    Public Overrides Function ProcesoLimpieza() As String
        Dim sError As String = ""

        If BBS Is Nothing Then Return Traducs.Traducs.Traduc(4236)

        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(4237))
        Try
            Dim Peticion As New ReturnCashRequestType()
            Peticion.Id = zFCC_GetID()
            Peticion.SeqNo = zFCC_GetSequenceNumber()
            Peticion.Option = New ReturnCashOptionType()
            ' The option value is sent as the string "2".
            Peticion.Option.type = CStr(2)

            mReturnCashOperationCompleted = False
            BBS.ReturnCashOperationAsync(Peticion)

            ' This wait ends when BBS_ReturnCashOperationCompleted runs or the event link is lost.
            While Not mReturnCashOperationCompleted
                Thread.Sleep(100)
                Application.DoEvents()
                If ActividadRedError() Then
                    FormEspera.Ocultar()
                    Return Traducs.Traducs.Traduc(22603)
                End If
            End While

            ' The error comes from the code stored by BBS_ReturnCashOperationCompleted, and counts
            ' are refreshed whatever that code is.
            sError = zInifiniyCadenaError(Traducs.Traducs.Traduc(4238))
            RellenaContabilidad(False)
        Catch ex As Exception
            LogAdd(String.Format("ProcesoLimpieza_EXCEPCIÓN: {0}", ex.Message), True)
            sError = Traducs.Traducs.Traduc(4238) & " - " & ex.Message
        End Try
        FormEspera.Ocultar()

        Return sError
    End Function

    ''' <summary>
    ''' Registers fixed integer denominations (1 to 200 as coins, 500 to 50000 as bills), each
    ''' starting neither payable nor collectable. The inventory then marks every value in the total
    ''' block as collectable and every value in the dispensable block as payable, loads the counts,
    ''' and only after that runs the base initialisation.
    ''' </summary>
    Public Overrides Sub InicializarConjuntoMonedas(drCajonAutomatico As DataRow, DrMonedas As DataRow())
        Dim Valor As Integer
        Dim ValoresMonedas As Integer() = {1, 2, 5, 10, 20, 50, 100, 200}
        Dim ValoresBilletes As Integer() = {500, 1000, 2000, 5000, 10000, 20000, 50000}
        Dim CashTotal, CashDispensable As CashType

        For Each Valor In ValoresMonedas
            Dim Dinero As ClsDineroCajonAutomatico = ConjuntoDinero.AddInteger(Valor)
            Dinero.EsMoneda = True
            Dinero.Pagable = False
            Dinero.Cobrable = False
        Next

        For Each Valor In ValoresBilletes
            Dim Dinero As ClsDineroCajonAutomatico = ConjuntoDinero.AddInteger(Valor)
            Dinero.EsBillete = True
            Dinero.Pagable = False
            Dinero.Cobrable = False
        Next

        CashTotal = Nothing
        CashDispensable = Nothing
        ' zFCC_UpdateInventory returns "" with no data when no update is pending or a deposit is
        ' running, so missing blocks are treated as a failure just like an error string.
        If zFCC_UpdateInventory(CashTotal, CashDispensable) <> "" OrElse CashTotal Is Nothing OrElse CashDispensable Is Nothing Then
            ErrorCreacionDispositivo = Traducs.Traducs.Traduc(19512)
            ' On failure the denominations stay registered with both flags False and the base
            ' initialisation is skipped.
            Exit Sub
        End If

        zInfinityFijarPagableCobrable(CashTotal, CashDispensable)
        zInfinityToContabilidad(CashTotal, CashDispensable)

        ' The base class runs last so it sees the flags and counts set above.
        MyBase.InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
    End Sub

    Public Overrides Sub RellenaContabilidad(Optional SoloDesgloseAlmacen As Boolean = False)
        ' Refreshes only when the drawer is active, created without error and the event link is
        ' up; otherwise the money set is left as it is.
        If mActivo AndAlso ErrorCreacionDispositivo = "" AndAlso Not ActividadRedError() Then
            Application.DoEvents()

            ' After a failed refresh, Contabilidad_DebeActualizarse is forced so the query below
            ' is not skipped by zFCC_UpdateInventory.
            If Not String.IsNullOrEmpty(mErrorInventario) Then
                Contabilidad_DebeActualizarse = True
            End If
            mErrorInventario = ""

            Dim CashTotal As CashType = Nothing
            Dim CashDispensable As CashType = Nothing
            mErrorInventario = zFCC_UpdateInventory(CashTotal, CashDispensable)
            ' Counts change only when both the total and the dispensable blocks came back; a
            ' partial answer leaves the money set untouched.
            If mErrorInventario = "" AndAlso CashTotal IsNot Nothing AndAlso CashDispensable IsNot Nothing Then
                zInfinityToContabilidad(CashTotal, CashDispensable)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Left empty because the entered amount arrives through xEventoAsignarCantidad.
    ''' </summary>
    Protected Overrides Sub RellenaDineroEntrado()
    End Sub

    Public Overrides Function TotalDineroEntrado() As Decimal
        If Not mActivo OrElse BBS Is Nothing Then Return 0D
        Return ConjuntoDinero.IntegerToDecimal(mValorEntrado)
    End Function

    ''' <summary>
    ''' Pays an amount as a change operation with a negative amount. It returns "" even on device
    ''' errors, which go to zLanzarAvisoCajon, and returns "" without paying when the drawer is
    ''' inactive or the link is down.
    ''' </summary>
    Public Overrides Function PagoDirecto(Cantidad As Decimal, ByRef CambiosAnyadidos As Decimal, Origen As OrigenTransaccion) As String
        CambiosAnyadidos = 0D

        If Not mActivo OrElse BBS Is Nothing Then Return ""
        If ActividadRedError() Then Return ""

        ' The amount is checked against the money set's TotalAlmacen before anything is sent.
        If Cantidad > ConjuntoDinero.TotalAlmacen() Then
            Return Traducs.Traducs.Traduc(22604)
        End If

        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(4240))
        Dim CantidadEntera As Integer = ConjuntoDinero.DecimalToInteger(Cantidad)
        ' Negating the integer amount marks the request as a payout: zFCC_CashChangeOperationBegin
        ' stores the positive value as the dispense target, and True snapshots counts before the
        ' request.
        Dim sError As String = zFCC_CashChangeOperationCompleta(-CantidadEntera, True)
        FormEspera.Ocultar()

        If sError <> "" Then
            zLanzarAvisoCajon(sError)
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Pays out an explicit breakdown through a cash-out request; as with PagoDirecto, errors go to
    ''' zLanzarAvisoCajon and the return value is always "".
    ''' </summary>
    Public Overrides Function PagoDirectoDesglosado(Mx As List(Of ClsDineroCajonAutomatico), Origen As OrigenTransaccion) As String
        Dim Total As Decimal
        Dim sError As String

        If Not mActivo OrElse BBS Is Nothing Then Return ""
        If ActividadRedError() Then Return ""

        Total = 0D
        For Each Dinero As ClsDineroCajonAutomatico In Mx
            ' For example, 2 units of 5.00 and 3 units of 0.20 give a total of 10.60, which is
            ' then compared with TotalAlmacen.
            Total += Dinero.ValorDecimal * CDec(Dinero.TotalUds)
        Next

        If Total > ConjuntoDinero.TotalAlmacen() Then
            Return Traducs.Traducs.Traduc(22604)
        End If

        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(4240))
        sError = zFCC_CashOutOperation(Mx)
        FormEspera.Ocultar()

        If sError <> "" Then
            zLanzarAvisoCajon(sError)
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Order matters: close any open deposit, refresh the inventory while no deposit is flagged,
    ''' wait for a stable state, flag the deposit and snapshot counts, then start either a change
    ''' operation for the price (automatic acceptance) or a plain cash-in.
    ''' </summary>
    Public Overrides Function EntradaDineroIniciar(TotalDeseado As Decimal, Optional Origen As OrigenTransaccion = OrigenTransaccion.Cobro, Optional Operador As String = "", Optional Terminal As Decimal = 0D) As String
        Dim sError As String = ""

        ' The automatic change from any earlier sale is cleared before any early return.
        mEventoTotalCambioAutomatico = 0D

        If Not mActivo OrElse BBS Is Nothing Then Return Traducs.Traducs.Traduc(4010)
        If ActividadRedError() Then Return Traducs.Traducs.Traduc(22605)

        Dim sErrorEstado As String

        If mRealizandoEntradaDinero Then
            ' An unfinished deposit is closed as not cancelled before a new one starts.
            Me.EntradaDineroFinalizar(False)
        End If

        ' This has to run before mRealizandoEntradaDinero is set, because zFCC_UpdateInventory
        ' skips the device while a deposit is flagged.
        RellenaContabilidad(False)
        If mErrorInventario <> "" Then Return mErrorInventario

        sErrorEstado = EsperarEstadoEstableOperacion(30000)
        If sErrorEstado <> "" Then
            zLanzarAvisoCajon(sErrorEstado)
            Return sErrorEstado
        End If

        mRealizandoEntradaDinero = True
        ' The snapshot is taken after the refresh, so deposit events and the final accounting
        ' start from fresh counts.
        zInfinityContabilidadDiferidaIniciar()

        MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)
        ' Baseline for the TotalEntradoPorEvento calculation in EntradaDineroFinalizar.
        mTotalDineroInicioEntrada = ConjuntoDinero.TotalDinero()

        sError = DameErrorCobro(EstadoProcesoCobro.IniciarProceso)
        If sError <> "" Then Return sError

        ' Outside automatic mode with a price, a machine already waiting for a deposit gets no
        ' start request.
        If mLastCodeStatus = STATUS_CODE.DEPOSIT_WAIT AndAlso Not (mModoCobro = TipoModoCobro.AceptaAutomatico And TotalDeseado > 0D) Then Return sError

        If mModoCobro = TipoModoCobro.AceptaAutomatico And TotalDeseado > 0D Then
            ' The positive price starts a change operation that accepts cash and returns change;
            ' False avoids a second snapshot, since one was taken above.
            Dim sErrorCambio As String = zFCC_CashChangeOperationBegin(ConjuntoDinero.DecimalToInteger(TotalDeseado), False)
            If sErrorCambio <> "" Then
                Return Traducs.Traducs.Traduc(19454) & " : " & sErrorCambio
            End If
        Else
            If Not zFCC_StartCashIn() Then
                Return Traducs.Traducs.Traduc(19454)
            End If
        End If

        ' Even after a successful start, a failure code left in mLastErrorCode is turned into an
        ' error here.
        Return zInifiniyCadenaError(Traducs.Traducs.Traduc(19454))
    End Function

    ''' <summary>
    ''' Closes the deposit opened by EntradaDineroIniciar. HeCancelado is both input and output: it
    ''' is forced to False when deposit events already cover the price, or when the change cancel
    ''' request fails. The flag, the price and the mode choose between finishing a running change,
    ''' starting one now, or cancelling.
    ''' </summary>
    Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String
        Dim sErrorCobro As String = ""
        Dim sErrorCancelacion As String = ""
        Dim sErrorEstado As String = ""
        Dim PagoManualEntero As Integer = 0

        LogAdd("EntradaDineroFinalizar_IN", False)

        If Not mActivo OrElse BBS Is Nothing Then Return Traducs.Traducs.Traduc(4010)
        If Not mRealizandoEntradaDinero Then Return ""
        If ActividadRedError() Then Return Traducs.Traducs.Traduc(22605)

        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(4246))

        ' The result is only logged here and may be overwritten by the branches below.
        sErrorCobro = EsperarEstadoEstableOperacion(30000)
        If Not String.IsNullOrEmpty(sErrorCobro) Then
            LogAdd(String.Format("EntradaDineroFinalizar_CadError A: {0}", sErrorCobro), False)
        End If

        Dim TotalDeseado As Decimal = mEventoTotalDeseado
        ' Measured from money-set growth driven by deposit events, which is separate from
        ' mValorEntrado pushed by amount events.
        Dim TotalEntradoPorEvento As Decimal = ConjuntoDinero.TotalDinero() - mTotalDineroInicioEntrada
        LogAdd(String.Format("EntradaDineroFinalizar: TotalDeseado = {0} || TotalEntradoPorEvento={1}", TotalDeseado, TotalEntradoPorEvento), False)

        ' For example, with a price of 10 and deposit events showing 12 entered, a cancel request
        ' is ignored and the sale completes.
        If TotalDeseado > 0D AndAlso TotalEntradoPorEvento >= TotalDeseado Then
            HeCancelado = False
        End If

        Dim sResultado As String

        If Not HeCancelado Then
            LogAdd("EntradaDineroFinalizar_SIN CANCELADO", False)

            If TotalDeseado > 0D Then
                ' With a price of 10.00 and 12.50 entered, Diferencial is 2.50 and becomes the
                ' dispense target; with 8.00 entered it is -2.00, and the integer form of 2.00
                ' becomes PagoManualEntero.
                Dim Diferencial As Decimal = ConjuntoDinero.IntegerToDecimal(mValorEntrado) - TotalDeseado
                Dim DiferencialInteger As Integer = ConjuntoDinero.DecimalToInteger(Diferencial)

                mEventoTotalCambioAutomatico = 0D
                mDesiredDispenseAmount = 0
                If DiferencialInteger > 0 Then
                    mDesiredDispenseAmount = DiferencialInteger
                End If

                PagoManualEntero = 0
                If DiferencialInteger < 0 Then
                    PagoManualEntero = -DiferencialInteger
                End If

                If mModoCobro = TipoModoCobro.AceptaAutomatico Then
                    LogAdd(String.Format("EntradaDineroFinalizar_AceptadoAutomatico  DiferencialInteger={0}  PagoManualEntero={1}", DiferencialInteger, PagoManualEntero), False)

                    ' In automatic mode the change operation has been running since
                    ' EntradaDineroIniciar. When enough was entered the code waits for it and
                    ' records the difference as automatic change; when short, it first reports the
                    ' missing amount as a manual deposit total and then waits.
                    If DiferencialInteger >= 0 Then
                        sErrorCobro = zFCC_CashChangeOperationWaitToEnd()
                        If Not String.IsNullOrEmpty(sErrorCobro) Then
                            LogAdd(String.Format("EntradaDineroFinalizar_CadError B: {0}", sErrorCobro), False)
                        End If
                        mEventoTotalCambioAutomatico = Diferencial
                    Else
                        sErrorCobro = zFCC_UpdateManualDepositTotalOperation(PagoManualEntero)
                        If Not String.IsNullOrEmpty(sErrorCobro) Then
                            LogAdd(String.Format("EntradaDineroFinalizar_CadError C: {0}", sErrorCobro), False)
                        End If
                        If sErrorCobro = "" Then
                            sErrorCobro = zFCC_CashChangeOperationWaitToEnd()
                        End If
                        If Not String.IsNullOrEmpty(sErrorCobro) Then
                            LogAdd(String.Format("EntradaDineroFinalizar_CadError D: {0}", sErrorCobro), False)
                        End If
                    End If
                ElseIf DiferencialInteger >= 0 Then
                    ' Outside automatic mode, a change operation for the price starts only now and
                    ' waits; when the entry is short, the entered amount itself is sent.
                    sErrorCobro = zFCC_CashChangeOperationCompleta(ConjuntoDinero.DecimalToInteger(TotalDeseado), False)
                Else
                    sErrorCobro = zFCC_CashChangeOperationCompleta(mValorEntrado, False)
                End If
            Else
                ' With no price, the change operation is sent for exactly the entered amount.
                sErrorCobro = zFCC_CashChangeOperationCompleta(mValorEntrado, False)
            End If

            LogAdd("EntradaDineroFinalizar_DespuesEsperarEstadoEstableOperacion 2", False)
        Else
            LogAdd("EntradaDineroFinalizar_CON CANCELADO", False)

            ' An automatic sale with a price cancels its change operation and waits for it to end;
            ' every other deposit sends a cash-in cancel. A rejected change cancel reports no
            ' error and turns the result into a completed sale.
            If TotalDeseado > 0D AndAlso mModoCobro = TipoModoCobro.AceptaAutomatico Then
                If zFCC_ChangeCancelRequest() = "" Then
                    sErrorCancelacion = zFCC_CashChangeOperationWaitToEnd()
                Else
                    sErrorCancelacion = ""
                    HeCancelado = False
                End If
            Else
                sErrorCancelacion = zFCC_CashInCancelRequest()
            End If

            sErrorEstado = EsperarEstadoEstableOperacion(30000)
            ' The deposit flag is cleared before the forced refresh, because zFCC_UpdateInventory
            ' skips the device while it is set.
            mRealizandoEntradaDinero = False
            Contabilidad_DebeActualizarse = True
            RellenaContabilidad(False)
        End If

        If sErrorCobro = "" Then
            ' Only the charge result falls back to the device's result code; cancellation and
            ' state errors are combined as they are.
            sErrorCobro = zInifiniyCadenaError(Traducs.Traducs.Traduc(4241))
        End If

        mRealizandoEntradaDinero = False
        FormEspera.Ocultar()

        sResultado = CombinaError(sErrorCobro, sErrorCancelacion)
        sResultado = CombinaError(sResultado, sErrorEstado)

        If sResultado <> "" Then
            ' Any error forces the next inventory refresh to query the device.
            Contabilidad_DebeActualizarse = True
        End If

        LogAdd("EntradaDineroFinalizar_OUT", False)

        Return sResultado
    End Function

    ''' <summary>
    ''' Blank parts are dropped and two messages are joined with a line break; for example, "A" and
    ''' "" give "A", while "A" and "B" give "A" and "B" on separate lines.
    ''' </summary>
    Private Function CombinaError(ErrorInicial As String, ErrorNuevo As String) As String
        If String.IsNullOrEmpty(ErrorInicial) AndAlso String.IsNullOrEmpty(ErrorNuevo) Then
            Return ""
        ElseIf String.IsNullOrEmpty(ErrorInicial) Then
            Return ErrorNuevo
        ElseIf String.IsNullOrEmpty(ErrorNuevo) Then
            Return ErrorInicial
        Else
            Return ErrorInicial & vbCrLf & ErrorNuevo
        End If
    End Function

    Public Overrides Function DameErrorCobro(tipo As EstadoProcesoCobro) As String
        ' A creation or reset failure takes priority over the device's last result code.
        If ErrorCreacionDispositivo <> "" Then
            Return ErrorCreacionDispositivo
        End If
        Return zInifiniyCadenaError(Traducs.Traducs.Traduc(4247))
    End Function

    Public Overrides Function DameErrorPago() As String
        If ErrorCreacionDispositivo <> "" Then
            Return ErrorCreacionDispositivo
        End If
        Return zInifiniyCadenaError(Traducs.Traducs.Traduc(4248))
    End Function

    ''' <summary>
    ''' Sends the list returned by ListaDineroFondoCaja as a collect; EnviarAlStackerTodo below does
    ''' the same with the full-emptying list.
    ''' </summary>
    Public Overrides Function EnviarAlStacker() As String
        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(3343))
        Dim ListaDinero As List(Of ClsDineroCajonAutomatico) = ConjuntoDinero.ListaDineroFondoCaja()
        Dim sError As String = zFCC_CollectOperation(ListaDinero)
        FormEspera.Ocultar()
        Return sError
    End Function

    Protected Overrides Function EnviarAlStackerTodo() As String
        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(3343))
        Dim ListaDinero As List(Of ClsDineroCajonAutomatico) = ConjuntoDinero.ListaDineroVaciadoTotal()
        Dim sError As String = zFCC_CollectOperation(ListaDinero)
        FormEspera.Ocultar()
        Return sError
    End Function

    ''' <summary>
    ''' Ci10 unlocks the bill and coin units, ignoring the results; Ci5 sends an empty-stacker
    ''' collect. Both then show the notice and refresh counts.
    ''' </summary>
    Public Overrides Function VaciarStacker() As String
        Dim sError As String = ""

        FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(3343))

        Select Case _ModeloInfinity
            Case ModeloFisicoInfinity.Ci10
                zFCC_UnlockUnit(DeviceType.Bill)
                zFCC_UnlockUnit(DeviceType.Coin)
            Case ModeloFisicoInfinity.Ci5
                sError = zFCC_EmptyStackerCi5()
        End Select

        zLanzarAvisoCajon(Traducs.Traducs.Traduc(13262))
        RellenaContabilidad(False)
        FormEspera.Ocultar()

        Return sError
    End Function

    ''' <summary>
    ''' Public door controls; on Ci5 they send nothing, since zFCC_UnlockUnit returns early for that
    ''' model.
    ''' </summary>
    Public Sub AbrirPuertaBilletes()
        zFCC_UnlockUnit(DeviceType.Bill)
    End Sub

    Public Sub AbrirPuertaMonedas()
        zFCC_UnlockUnit(DeviceType.Coin)
    End Sub

    ''' <summary>
    ''' The modal form receives this instance; the returned tuple is the same fixed value every
    ''' time.
    ''' </summary>
    Public Overrides Function BackOffice() As (String, Boolean, Decimal, Decimal)
        Using Formulario As New FormBackOffice_Infinity()
            Formulario.Mostrar(Me)
        End Using
        Return ("", False, 0D, 0D)
    End Function

    ''' <summary>
    ''' Synchronous counter clear with option "0". Correcto is set only on a "0" result, so any
    ''' other result or an exception ends with the generic message, which replaces the exception
    ''' text; counts are refreshed in every case.
    ''' </summary>
    Public Overrides Function Contadores_a_cero() As String
        Dim sError As String = ""
        Dim Correcto As Boolean

        Try
            Dim Peticion As New CounterClearRequestType()
            Peticion.Id = zFCC_GetID()
            Peticion.SeqNo = zFCC_GetSequenceNumber()
            Peticion.Option = New CounterClearOptionType()
            Peticion.Option.type = CStr(0)

            If BBS.CounterClearOperation(Peticion).result = "0" Then
                Correcto = True
            End If
        Catch ex As Exception
            LogAdd(String.Format("Contadores_a_cero_EXCEPCIÓN: {0}", ex.Message), True)
            sError = Traducs.Traducs.Traduc(13910) & " " & ex.Message
        End Try

        If Not Correcto Then
            sError = Traducs.Traducs.Traduc(19377)
        End If

        RellenaContabilidad(False)

        Return sError
    End Function

    ''' <summary>
    ''' Synchronous status query; WithCash selects option "1" instead of "0". A missing or
    ''' unparsable status gives xERROR in Code, and an exception returns UNKNOWN and leaves Code
    ''' unchanged.
    ''' </summary>
    Private Function zFCC_GetStatus(ByRef Code As STATUS_CODE, Optional WithCash As Boolean = False) As FCC_STATUS_CODE
        Dim Peticion As New StatusRequestType()
        Peticion.Id = zFCC_GetID()
        Peticion.SeqNo = zFCC_GetSequenceNumber()
        Peticion.Option = New StatusOptionType()
        If Not WithCash Then
            Peticion.Option.type = CStr(0)
        Else
            Peticion.Option.type = CStr(1)
        End If

        Dim Respuesta As New StatusResponseType()
        Try
            Respuesta = BBS.GetStatus(Peticion)
            Dim Resultado As FCC_STATUS_CODE = GetFccStatusCode(Respuesta.result, FCC_STATUS_CODE.UNKNOWN)
            Code = GetStatusCode(Respuesta.Status.Code, STATUS_CODE.xERROR)
            Return Resultado
        Catch ex As Exception
            LogAdd(String.Format("zFCC_GetStatus_EXCEPCIÓN: {0}", ex.Message), True)
            Return FCC_STATUS_CODE.UNKNOWN
        End Try
    End Function

    ''' <summary>
    ''' Asks the device to push events to Config_POSEVENTS on Config_PORTEVENTS, and returns True
    ''' only on a "0" result.
    ''' </summary>
    Private Function zFCC_RegisterEvent() As Boolean
        Dim Peticion As New RegisterEventRequestType()
        Try
            Peticion.Id = zFCC_GetID()
            Peticion.SeqNo = zFCC_GetSequenceNumber()
            Peticion.Url = Config_POSEVENTS
            Peticion.Port = Config_PORTEVENTS

            If BBS.RegisterEventOperation(Peticion).result = "0" Then
                Return True
            End If
        Catch ex As Exception
            LogAdd(String.Format("zFCC_RegisterEvent_EXCEPCIÓN: {0}", ex.Message), True)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Errors are logged and otherwise ignored, so teardown continues.
    ''' </summary>
    Private Sub zFCC_UnRegisterEvent()
        Dim Peticion As New UnRegisterEventRequestType()
        Try
            Peticion.Id = zFCC_GetID()
            Peticion.SeqNo = zFCC_GetSequenceNumber()
            Peticion.Url = Config_POSEVENTS
            Peticion.Port = Config_PORTEVENTS

            BBS.UnRegisterEventOperation(Peticion)
        Catch ex As Exception
            LogAdd(String.Format("zFCC_UnRegisterEvent_EXCEPCIÓN: {0}", ex.Message), True)
        End Try
    End Sub

    ''' <summary>
    ''' Returns "" with both outputs Nothing when a deposit is running or no update is pending, so
    ''' callers must check the outputs as well as the string. After a stable wait it retries
    ''' EXCLUSIVE_ERROR every 500 ms until 30 seconds from entry, then picks the total and
    ''' dispensable blocks.
    ''' </summary>
    Private Function zFCC_UpdateInventory(ByRef CashTotal As CashType, ByRef CashDispensable As CashType) As String
        Dim Peticion As New InventoryRequestType()
        Dim Respuesta As InventoryResponseType = Nothing
        Dim CodigoFcc As FCC_STATUS_CODE
        ' The deadline is set before the stability wait, so time spent in that wait counts toward
        ' the retry window.
        Dim FechaLimite As Date = Date.Now.AddMilliseconds(30000)

        CashTotal = Nothing
        CashDispensable = Nothing

        Dim sError As String

        If mRealizandoEntradaDinero Then Return ""
        If Not Contabilidad_DebeActualizarse Then Return ""

        sError = EsperarEstadoEstableInventario(30000)
        If sError <> "" Then Return sError

        Try
            Peticion.Id = zFCC_GetID()
            Peticion.SeqNo = zFCC_GetSequenceNumber()
            Peticion.Option = New InventoryOptionType()
            Peticion.Option.type = CStr(0)

            Do
                Try
                    Application.DoEvents()
                    Respuesta = BBS.InventoryOperation(Peticion)
                    CodigoFcc = GetFccStatusCode(Respuesta.result, FCC_STATUS_CODE.UNKNOWN)
                Catch exInterna As Exception
                    LogAdd(String.Format("zFCC_UpdateInventory_EXCEPCIÓN 1: {0}", exInterna.Message), True)
                    CodigoFcc = FCC_STATUS_CODE.UNKNOWN
                End Try

                ' A busy device is retried; once past the deadline the loop exits and the check
                ' below returns the inventory error.
                If CodigoFcc = FCC_STATUS_CODE.EXCLUSIVE_ERROR Then
                    If Date.Now > FechaLimite Then Exit Do
                    Thread.Sleep(500)
                ElseIf CodigoFcc <> FCC_STATUS_CODE.SUCCESS Then
                    Return Traducs.Traducs.Traduc(22606)
                End If
            Loop While CodigoFcc = FCC_STATUS_CODE.EXCLUSIVE_ERROR

            If CodigoFcc <> FCC_STATUS_CODE.SUCCESS Then
                Return Traducs.Traducs.Traduc(22606)
            End If

            If Respuesta.Cash IsNot Nothing Then
                ' The block with type "3" becomes CashTotal and the block with type "4" becomes
                ' CashDispensable; if a type appears twice, the last block wins.
                For Each Cash As CashType In Respuesta.Cash
                    If Cash.type = "3" Then
                        CashTotal = Cash
                    End If
                    If Cash.type = "4" Then
                        CashDispensable = Cash
                    End If
                Next
            End If
        Catch ex As Exception
            LogAdd(String.Format("zFCC_UpdateInventory_EXCEPCIÓN 2: {0}", ex.Message), True)
            Return ex.Message
        End Try

        ' Marks the inventory as done even when one of the blocks was missing from the answer.
        Contabilidad_RealizadaOK()

        Return ""
    End Function

    Private Function EsperarEstadoEstableInventario(Optional TimeOut As Integer = 30000) As String
        Return EsperaEstadoEstable(TipoAccion.Inventario, TimeOut)
    End Function

    Private Function EsperarEstadoEstableOperacion(Optional TimeOut As Integer = 30000) As String
        Return EsperaEstadoEstable(TipoAccion.Operacion, TimeOut)
    End Function

    ''' <summary>
    ''' Polls status once and returns "" when the state is stable. If the state is one of the
    ''' transient ones, it polls every 500 ms until it leaves that set, the timeout passes, or the
    ''' link drops, and then returns the message for the final state. For example, DEPOSIT_COUNTING
    ''' that becomes IDLE after 2 seconds returns "".
    ''' </summary>
    Private Function EsperaEstadoEstable(Accion As TipoAccion, Optional TimeOut As Integer = 10000) As String
        Dim ConsultarEstado As Boolean = True

        If ConsultarEstado Then
            mLastErrorCode = GetStatusSeguro(mLastCodeStatus, False)
        End If

        If EsEstadoEstableMensaje(Accion, mLastCodeStatus) = "" Then Return ""

        ' States outside the transient set, such as DISPENSEREMOVWAIT, are reported immediately
        ' without waiting.
        If EsEstadoErrorEsperableConTimeout(mLastCodeStatus) Then
            Dim FechaLimite As Date = Date.Now.AddMilliseconds(TimeOut)
            Try
                Do
                    Application.DoEvents()
                    Thread.Sleep(500)

                    If ConsultarEstado Then
                        mLastErrorCode = GetStatusSeguro(mLastCodeStatus, False)
                    End If

                    If Not EsEstadoErrorEsperableConTimeout(mLastCodeStatus) Then Exit Do

                    If ActividadRedError() Then
                        Return Traducs.Traducs.Traduc(22603)
                    End If
                Loop While Date.Now <= FechaLimite
            Catch ex As Exception
                LogAdd(String.Format("EsperaEstadoEstable_EXCEPCIÓN: {0}", ex.Message), True)
                Return ex.Message
            End Try
        End If

        Return EsEstadoEstableMensaje(Accion, mLastCodeStatus)
    End Function

    ''' <summary>
    ''' While the link is down, no request is sent and COMMUNICATION_ERROR is returned, leaving
    ''' Code, and so mLastCodeStatus, at its previous value.
    ''' </summary>
    Private Function GetStatusSeguro(ByRef Code As STATUS_CODE, Optional WithCash As Boolean = False) As FCC_STATUS_CODE
        If ActividadRedError() Then
            Return FCC_STATUS_CODE.COMMUNICATION_ERROR
        End If
        Return zFCC_GetStatus(Code, WithCash)
    End Function

    ''' <summary>
    ''' States that are waited out before an error is reported; because xERROR and ERROR_RECOVERY
    ''' are included, a machine in error gets the full timeout to recover.
    ''' </summary>
    Private Function EsEstadoErrorEsperableConTimeout(status As STATUS_CODE) As Boolean
        Select Case status
            Case STATUS_CODE.DEPOSIT_COUNTING
                Return True
            Case STATUS_CODE.UNLOCKING
                Return True
            Case STATUS_CODE.INVENTARIANDO
                Return True
            Case STATUS_CODE.OCCUPY_DEPOSIT1
                Return True
            Case STATUS_CODE.OCCUPY_DEPOSIT2
                Return True
            Case STATUS_CODE.ERROR_RECOVERY
                Return True
            Case STATUS_CODE.CALCAMOUNT
                Return True
            Case STATUS_CODE.DISPENSE
                Return True
            Case STATUS_CODE.xERROR
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Returns "" for a stable state, the remove-cash text for DISPENSEREMOVWAIT, or a generic text
    ''' carrying the numeric code.
    ''' </summary>
    Private Function EsEstadoEstableMensaje(Accion As TipoAccion, status As STATUS_CODE) As String
        If EsEstadoEstable(Accion, status) Then
            Return ""
        ElseIf status = STATUS_CODE.DISPENSEREMOVWAIT Then
            Return Traducs.Traducs.Traduc(22607)
        Else
            Return String.Format(Traducs.Traducs.Traduc(22608), "CASH-INFINITY", CInt(mLastCodeStatus))
        End If
    End Function

    ''' <summary>
    ''' The stable set is IDLE, DEPOSIT_WAIT and WAITREPLENISH, and it is the same for both actions.
    ''' </summary>
    Private Function EsEstadoEstable(Accion As TipoAccion, status As STATUS_CODE) As Boolean
        Select Case status
            Case STATUS_CODE.IDLE
                Return True
            Case STATUS_CODE.DEPOSIT_WAIT
                Return True
            Case STATUS_CODE.WAITREPLENISH
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Synchronous start of a plain cash-in; True only on a "0" result.
    ''' </summary>
    Private Function zFCC_StartCashIn() As Boolean
        Try
            Dim Peticion As New StartCashinRequestType()
            Peticion.Id = zFCC_GetID()
            Peticion.SeqNo = zFCC_GetSequenceNumber()

            If BBS.StartCashinOperation(Peticion).result = "0" Then
                Return True
            End If
        Catch ex As Exception
            LogAdd(String.Format("zFCC_StartCashIn_EXCEPCIÓN: {0}", ex.Message), True)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Sends the missing amount as an integer string; returns "" on a "0" result, "ERROR" on any
    ''' other result, or the exception message.
    ''' </summary>
    Private Function zFCC_UpdateManualDepositTotalOperation(CantidadEntera As Integer) As String
        Try
            Dim Peticion As New UpdateManualDepositTotalRequestType()
            Peticion.Id = zFCC_GetID()
            Peticion.SeqNo = zFCC_GetSequenceNumber()
            Peticion.Amount = CantidadEntera.ToString()

            If BBS.UpdateManualDepositTotalOperation(Peticion).result = "0" Then
                Return ""
            End If
        Catch ex As Exception
            LogAdd(String.Format("zFCC_UpdateManualDepositTotalOperation_EXCEPCIÓN: {0}", ex.Message), True)
            Return ex.Message
        End Try
        Return "ERROR"
    End Function

    ''' <summary>
    ''' Starts a change operation and, if the start succeeded, waits for it and applies the
    ''' accounting.
    ''' </summary>
    Private Function zFCC_CashChangeOperationCompleta(CantidadEntera As Integer, Optional ContabilidadDiferidaIniciar As Boolean = True) As String
        Dim sError As String = zFCC_CashChangeOperationBegin(CantidadEntera, ContabilidadDiferidaIniciar)
        If sError <> "" Then
            Return sError
        End If
        Return zFCC_CashChangeOperationWaitToEnd()
    End Function

    ''' <summary>
    ''' Clears the dispense tracking, waits for a stable state and sends the change request
    ''' asynchronously. A negative amount is a payout: for example, -1500 sets a target of 1500,
    ''' while a positive price leaves the target at 0.
    ''' </summary>
    Private Function zFCC_CashChangeOperationBegin(CantidadEntera As Integer, Optional ContabilidadDiferidaIniciar As Boolean = True) As String
        Try
            mDesiredDispenseAmount = 0
            mDispenseAmount = 0
            mDispenseDetail = Nothing
            mDispenseOperationCompletadaPeroSinRecogerUltimosBilletes = False
            mMostrarMensajeRecogerDinero = False

            Dim sError As String = EsperarEstadoEstableOperacion(30000)
            If sError <> "" Then Return sError

            If CantidadEntera < 0 Then
                mDesiredDispenseAmount = -CantidadEntera
            End If

            ' The completion flag and the previous result are cleared before sending, so the wait
            ' cannot read a stale answer.
            mChangeOperationCompleted = False
            mResultChangeOperation = Nothing

            If ContabilidadDiferidaIniciar Then
                zInfinityContabilidadDiferidaIniciar()
            End If

            Dim Peticion As New ChangeRequestType()
            Peticion.Id = zFCC_GetID()
            Peticion.SeqNo = zFCC_GetSequenceNumber()
            Peticion.Amount = CantidadEntera.ToString()

            BBS.ChangeOperationAsync(Peticion)

            Return ""
        Catch ex As Exception
            LogAdd(String.Format("zFCC_CashChangeOperationBegin_EXCEPCIÓN: {0}", ex.Message), True)
            Return String.Format("ERROR: {0}", ex.Message)
        End Try
    End Function

    Private Function zFCC_CashChangeOperationWaitToEnd() As String
        Try
            ' The wait ends when BBS_ChangeOperationCompleted runs, or earlier when the full
            ' payout was dispensed and the device is waiting for it to be taken.
            While Not mChangeOperationCompleted AndAlso Not mDispenseOperationCompletadaPeroSinRecogerUltimosBilletes
                CheckMostrarMensajeRecogerDinero()
                Thread.Sleep(50)
                Application.DoEvents()
                If ActividadRedError() Then
                    Return Traducs.Traducs.Traduc(22603)
                End If
            End While

            ' With a result object, the snapshot is restored and its cash blocks applied; after an
            ' early exit the result is still Nothing, and the dispense details are subtracted
            ' instead.
            If mResultChangeOperation IsNot Nothing Then
                zInfinityContabilidadDiferidaActualizar(mResultChangeOperation.Cash)
            Else
                zInfinityContabilidadDiferidaActualizarDesdeDispenseDetails(mDispenseDetail)
            End If

            CheckMostrarMensajeRecogerDinero()

            ' Builds the error from the code last stored, with "ERROR" as the prefix.
            Return zInifiniyCadenaError("ERROR")
        Catch ex As Exception
            LogAdd(String.Format("zFCC_CashChangeOperationWaitToEnd_EXCEPCIÓN: {0}", ex.Message), True)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Shows the take-money notice once for each request raised by
    ''' xEventoEsperandoRetiradaEfectivo, hiding the wait form first.
    ''' </summary>
    Private Sub CheckMostrarMensajeRecogerDinero()
        If mMostrarMensajeRecogerDinero Then
            mMostrarMensajeRecogerDinero = False
            FormEspera.Ocultar()
            FormAvisoSinEspera.MostrarMensaje(Traducs.Traducs.Traduc(22607))
        End If
    End Sub

    ''' <summary>
    ''' Synchronous change cancel; EXCLUSIVE_ERROR is retried every 500 ms for about 3 seconds, and
    ''' any other non-success returns a formatted error naming the request. zFCC_CashInCancelRequest
    ''' below follows the same pattern for cash-in.
    ''' </summary>
    Private Function zFCC_ChangeCancelRequest() As String
        Dim Respuesta As ChangeCancelResponseType
        Dim CodigoFcc As FCC_STATUS_CODE
        Dim FechaLimite As Date = Date.Now.AddMilliseconds(3000)

        Try
            Do
                Try
                    Dim Peticion As New ChangeCancelRequestType()
                    Peticion.Id = zFCC_GetID()
                    Peticion.SeqNo = zFCC_GetSequenceNumber()

                    mCashOutOperationCompleted = False
                    Respuesta = BBS.ChangeCancelOperation(Peticion)
                    CodigoFcc = GetFccStatusCode(Respuesta.result, FCC_STATUS_CODE.UNKNOWN)
                Catch exInterna As Exception
                    LogAdd(String.Format("zFCC_ChangeCancelRequest_EXCEPCIÓN 1: {0}", exInterna.Message), True)
                    CodigoFcc = FCC_STATUS_CODE.UNKNOWN
                End Try

                If CodigoFcc = FCC_STATUS_CODE.EXCLUSIVE_ERROR Then
                    If Date.Now > FechaLimite Then Exit Do
                    Thread.Sleep(500)
                ElseIf CodigoFcc <> FCC_STATUS_CODE.SUCCESS Then
                    Return String.Format(Traducs.Traducs.Traduc(22609), "ChangeCancelRequest")
                End If
            Loop While CodigoFcc = FCC_STATUS_CODE.EXCLUSIVE_ERROR

            If CodigoFcc <> FCC_STATUS_CODE.SUCCESS Then
                Return String.Format(Traducs.Traducs.Traduc(22609), "ChangeCancelRequest")
            End If
        Catch ex As Exception
            LogAdd(String.Format("zFCC_ChangeCancelRequest_EXCEPCIÓN 2: {0}", ex.Message), True)
            Return ex.Message
        End Try

        Return ""
    End Function

    Private Function zFCC_CashInCancelRequest() As String
        Dim Respuesta As CashinCancelResponseType
        Dim CodigoFcc As FCC_STATUS_CODE
        Dim FechaLimite As Date = Date.Now.AddMilliseconds(3000)

        Try
            Do
                Try
                    Dim Peticion As New CashinCancelRequestType()
                    Peticion.Id = zFCC_GetID()
                    Peticion.SeqNo = zFCC_GetSequenceNumber()

                    mCashOutOperationCompleted = False
                    Respuesta = BBS.CashinCancelOperation(Peticion)
                    CodigoFcc = GetFccStatusCode(Respuesta.result, FCC_STATUS_CODE.UNKNOWN)
                Catch exInterna As Exception
                    LogAdd(String.Format("zFCC_CashInCancelRequest_EXCEPCIÓN 1: {0}", exInterna.Message), True)
                    CodigoFcc = FCC_STATUS_CODE.UNKNOWN
                End Try

                If CodigoFcc = FCC_STATUS_CODE.EXCLUSIVE_ERROR Then
                    If Date.Now > FechaLimite Then Exit Do
                    Thread.Sleep(500)
                ElseIf CodigoFcc <> FCC_STATUS_CODE.SUCCESS Then
                    Return String.Format(Traducs.Traducs.Traduc(22609), "CashInCancelRequest")
                End If
            Loop While CodigoFcc = FCC_STATUS_CODE.EXCLUSIVE_ERROR

            If CodigoFcc <> FCC_STATUS_CODE.SUCCESS Then
                Return String.Format(Traducs.Traducs.Traduc(22609), "CashInCancelRequest")
            End If
        Catch ex As Exception
            LogAdd(String.Format("zFCC_CashInCancelRequest_EXCEPCIÓN 2: {0}", ex.Message), True)
            Return ex.Message
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Waits for a stable state, sets the target from the breakdown, snapshots counts, sends the
    ''' cash-out and waits for BBS_CashoutOperationCompleted. Unlike the change wait, the removal
    ''' event does not end this loop.
    ''' </summary>
    Private Function zFCC_CashOutOperation(Mx As List(Of ClsDineroCajonAutomatico)) As String
        Dim sError As String = EsperarEstadoEstableOperacion(30000)
        If sError <> "" Then Return sError

        mDesiredDispenseAmount = 0
        mDispenseAmount = 0
        mDispenseDetail = Nothing
        mDispenseOperationCompletadaPeroSinRecogerUltimosBilletes = False
        mMostrarMensajeRecogerDinero = False

        For Each Dinero As ClsDineroCajonAutomatico In Mx
            ' For example, 2 units of 500 and 1 unit of 1000 give a target of 2000.
            mDesiredDispenseAmount += Dinero.ValorInteger * Dinero.TotalUds
        Next

        zInfinityContabilidadDiferidaIniciar()

        Try
            Dim Peticion As New CashoutRequestType()
            Peticion.Id = zFCC_GetID()
            Peticion.SeqNo = zFCC_GetSequenceNumber()
            ' Only entries with a positive TotalUds are sent, because PermitirValoresNulos is
            ' False.
            Peticion.Cash = zInfinity_DineroToCash(Mx, False, TipoDenominaciones.MonedasBilletes)

            mCashOutOperationCompleted = False
            BBS.CashoutOperationAsync(Peticion)

            While Not mCashOutOperationCompleted
                CheckMostrarMensajeRecogerDinero()
                Thread.Sleep(50)
                Application.DoEvents()
                If ActividadRedError() Then
                    Return Traducs.Traducs.Traduc(22603)
                End If
            End While

            If mResultCashOutOperation IsNot Nothing Then
                ' The response carries a single cash block, which is wrapped in an array to reuse
                ' the array-based update.
                Dim ListaCash As CashType() = {mResultCashOutOperation.Cash}
                zInfinityContabilidadDiferidaActualizar(ListaCash)
            Else
                zInfinityContabilidadDiferidaActualizarDesdeDispenseDetails(mDispenseDetail)
            End If

            CheckMostrarMensajeRecogerDinero()

            Return ""
        Catch ex As Exception
            LogAdd(String.Format("zFCC_CashOutOperation_EXCEPCIÓN: {0}", ex.Message), True)
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Ci10 sends one collect covering every listed denomination, including those with zero counts.
    ''' Ci5 sends bills first, then one collect per coin whose AccionStackerUds is above zero, with
    ''' a notice before each, and stops at the first coin failure. Any other model returns "", and
    ''' exceptions return generic text without logging.
    ''' </summary>
    Private Function zFCC_CollectOperation(Mx As List(Of ClsDineroCajonAutomatico)) As String
        Try
            Select Case _ModeloInfinity
                Case ModeloFisicoInfinity.Ci10
                    Dim Peticion As CollectRequestType = CreateCollectRequestObject(Mx, True, TipoDenominaciones.MonedasBilletes)
                    Peticion.Option.type = "0"
                    Peticion.Mix.type = "0"
                    Peticion.Cash.type = "5"
                    Peticion.Partial.type = "1"
                    Return zFCC_CollectOperation_Interna(Peticion)

                Case ModeloFisicoInfinity.Ci5
                    Dim PeticionBilletes As CollectRequestType = CreateCollectRequestObject(Mx, True, TipoDenominaciones.SoloBilletes)
                    PeticionBilletes.Mix.type = "0"
                    PeticionBilletes.Partial.type = "1"
                    PeticionBilletes.Cash.type = "5"
                    PeticionBilletes.Option.type = "0"
                    Dim sErrorBilletes As String = zFCC_CollectOperation_Interna(PeticionBilletes)

                    Dim sErrorMonedas As String = ""
                    If Mx IsNot Nothing Then
                        For Each Dinero As ClsDineroCajonAutomatico In Mx
                            If Not Dinero.EsBillete AndAlso Dinero.AccionStackerUds > 0 Then
                                zLanzarAvisoCajon(String.Format(Traducs.Traducs.Traduc(4134), Dinero.AccionStackerUds, Dinero.Descriptor))

                                Dim ListaMoneda As New List(Of ClsDineroCajonAutomatico)
                                ListaMoneda.Add(Dinero)

                                ' The coin request carries the denomination's TotalUds, filtered
                                ' to coins only.
                                Dim PeticionMonedas As CollectRequestType = CreateCollectRequestObject(ListaMoneda, True, TipoDenominaciones.SoloMonedas)
                                PeticionMonedas.Mix.type = "0"
                                PeticionMonedas.Partial.type = "1"
                                PeticionMonedas.Cash.type = "5"
                                PeticionMonedas.Option.type = "1"
                                sErrorMonedas = zFCC_CollectOperation_Interna(PeticionMonedas)
                                If sErrorMonedas <> "" Then Exit For
                            End If
                        Next
                    End If

                    If sErrorMonedas = "" AndAlso sErrorBilletes = "" Then Return ""
                    If sErrorMonedas = "" AndAlso sErrorBilletes <> "" Then Return sErrorBilletes
                    If sErrorMonedas <> "" AndAlso sErrorBilletes = "" Then Return sErrorMonedas
                    ' Coin and bill errors are joined with the coin error first.
                    Return sErrorMonedas & vbCrLf & sErrorBilletes
            End Select
        Catch ex As Exception
            Return Traducs.Traducs.Traduc(13910) & " " & ex.Message
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Collect whose cash block has no denominations, with the option fields set as shown.
    ''' </summary>
    Private Function zFCC_EmptyStackerCi5() As String
        Dim Peticion As New CollectRequestType()
        Peticion.Id = zFCC_GetID()
        Peticion.SeqNo = zFCC_GetSequenceNumber()
        Peticion.Cash = New CashType()
        Peticion.Option = New CollectOptionType()
        Peticion.Mix = New CollectOptionType()
        Peticion.Partial = New CollectPartialType()
        Peticion.COFBClearOption = New CollectOptionType()

        Peticion.Option.type = "0"
        Peticion.Cash.type = "?"
        Peticion.COFBClearOption.type = "1"

        Return zFCC_CollectOperation_Interna(Peticion)
    End Function

    ''' <summary>
    ''' Option, Mix and Partial are created empty for the caller to fill in; each call uses up one
    ''' ID and one sequence number.
    ''' </summary>
    Private Function CreateCollectRequestObject(Mx As List(Of ClsDineroCajonAutomatico), Optional PermitirValoresNulos As Boolean = False, Optional Tipo As TipoDenominaciones = TipoDenominaciones.MonedasBilletes) As CollectRequestType
        Return New CollectRequestType() With {
            .Id = zFCC_GetID(),
            .SeqNo = zFCC_GetSequenceNumber(),
            .Option = New CollectOptionType(),
            .Mix = New CollectOptionType(),
            .Partial = New CollectPartialType(),
            .Cash = zInfinity_DineroToCash(Mx, PermitirValoresNulos, Tipo)
        }
    End Function

    ''' <summary>
    ''' Waits for a stable inventory state (the result is ignored), then sends the collect and polls
    ''' for its completion. EXCLUSIVE_ERROR resends the same request object every 500 ms until 30
    ''' seconds from entry; any other failure gives text such as "COLLECT ERROR: 12 -
    ''' DISPENSE_CHANGE_INCONSISTENCY".
    ''' </summary>
    Private Function zFCC_CollectOperation_Interna(obj As CollectRequestType) As String
        Dim sError As String = ""
        Dim FechaLimite As Date = Date.Now.AddMilliseconds(30000)

        Try
            EsperarEstadoEstableInventario(30000)

            Do
                ' The flag and code are reset before each send, so each attempt waits for its own
                ' completion.
                mCollectOperationCompleted = False
                mResultCollectCode = COLLECT_RESPONSE.UNKNOWN
                BBS.CollectOperationAsync(obj)

                While Not mCollectOperationCompleted
                    Thread.Sleep(50)
                    Application.DoEvents()
                    If ActividadRedError() Then
                        Return Traducs.Traducs.Traduc(22603)
                    End If
                End While

                If mResultCollectCode = COLLECT_RESPONSE.EXCLUSIVE_ERROR Then
                    If Date.Now > FechaLimite Then Exit Do
                    Thread.Sleep(500)
                ElseIf mResultCollectOperation Is Nothing OrElse mResultCollectCode <> COLLECT_RESPONSE.SUCCESS Then
                    sError = String.Format("COLLECT ERROR: {0} - {1}", CInt(mResultCollectCode), mResultCollectCode)
                End If
            Loop While mResultCollectCode = COLLECT_RESPONSE.EXCLUSIVE_ERROR
        Catch ex As Exception
            sError = Traducs.Traducs.Traduc(13910) & " " & ex.Message
            LogAdd(String.Format("zFCC_CollectOperation_Interna_EXCEPCIÓN: {0}", ex.Message), True)
        End Try

        Return sError
    End Function

    ''' <summary>
    ''' The option type is the numeric device type, so Coin is sent as "2".
    ''' </summary>
    Private Function zFCC_LockUnit(Dispositivo As DeviceType) As Boolean
        Dim Peticion As New LockUnitRequestType()
        Try
            Peticion.Id = zFCC_GetID()
            Peticion.SeqNo = zFCC_GetSequenceNumber()
            Peticion.Option = New LockUnitOptionType()
            Peticion.Option.type = CStr(CInt(Dispositivo))

            If BBS.LockUnitOperation(Peticion).result = "0" Then
                Return True
            End If
        Catch ex As Exception
            LogAdd(String.Format("zFCC_LockUnit_EXCEPCIÓN: {0}", ex.Message), True)
        End Try
        Return False
    End Function

    Private Function zFCC_UnlockUnit(Dispositivo As DeviceType) As Boolean
        Dim Peticion As New UnLockUnitRequestType()

        ' Ci5 reports success without sending any request.
        If _ModeloInfinity = ModeloFisicoInfinity.Ci5 Then Return True

        Try
            Peticion.Id = zFCC_GetID()
            Peticion.SeqNo = zFCC_GetSequenceNumber()
            Peticion.Option = New UnLockUnitOptionType()
            Peticion.Option.type = CStr(CInt(Dispositivo))

            If BBS.UnLockUnitOperation(Peticion).result = "0" Then
                Return True
            End If
        Catch ex As Exception
            LogAdd(String.Format("zFCC_UnlockUnit_EXCEPCIÓN: {0}", ex.Message), True)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Each date and time part is sent as an unpadded number; for example, 09:05:07 becomes "9",
    ''' "5" and "7".
    ''' </summary>
    Private Function zFCC_AdjustTimeRequestType(FechaHora As Date) As Boolean
        Try
            Dim Peticion As New AdjustTimeRequestType()
            Peticion.Id = zFCC_GetID()
            Peticion.SeqNo = zFCC_GetSequenceNumber()
            Peticion.Date = New AdjustTimeDateType()
            Peticion.Date.year = FechaHora.Year.ToString()
            Peticion.Date.month = FechaHora.Month.ToString()
            Peticion.Date.day = FechaHora.Day.ToString()
            Peticion.Time = New AdjustTimeTimeType()
            Peticion.Time.hour = FechaHora.Hour.ToString()
            Peticion.Time.minute = FechaHora.Minute.ToString()
            Peticion.Time.second = FechaHora.Second.ToString()

            If BBS.AdjustTimeOperation(Peticion).result = "0" Then
                Return True
            End If
        Catch ex As Exception
            LogAdd(String.Format("zFCC_AdjustTimeRequestType_EXCEPCIÓN: {0}", ex.Message), True)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Current file time followed by the counter padded to at least four digits: counter 7 adds
    ''' "0007", and values past 9999 add five digits. zFCC_GetSequenceNumber builds its value the
    ''' same way from seqNumber.
    ''' </summary>
    Private Function zFCC_GetID() As String
        idNumber += 1
        Return Date.Now.ToFileTime().ToString() & idNumber.ToString().PadLeft(4, "0"c)
    End Function

    Private Function zFCC_GetSequenceNumber() As String
        seqNumber += 1
        Return Date.Now.ToFileTime().ToString() & seqNumber.ToString().PadLeft(4, "0"c)
    End Function

    Public Sub xEventoAsignarCantidad(Valor As Integer)
        ' The amount is stored before the notification, so TotalDineroEntrado already returns the
        ' new value if the notice handler reads it.
        mValorEntrado = Valor
        Try
            LogAdd(String.Format("xEventoAsignarCantidad_IN {0}", Valor), False)
            Application.DoEvents()
            zLanzarHayEntradaDinero(ConjuntoDinero.IntegerToDecimal(mValorEntrado))
        Catch ex As Exception
            LogAdd(String.Format("xEventoAsignarCantidad_EXCEPCIÓN: {0}", ex.Message), True)
        End Try
    End Sub

    Public Sub xEventoAsignaStatus(Valor As STATUS_CODE)
        mLastCodeStatus = Valor
    End Sub

    ''' <summary>
    ''' During a deposit, restores bills (devid 1) or coins (devid 2) from the snapshot taken at
    ''' deposit start, so later xEventoInventarioDepositoActualizar calls add onto that point; other
    ''' devid values change nothing.
    ''' </summary>
    Public Sub xEventoInventarioDepositoInicializar(devid As Integer)
        If mRealizandoEntradaDinero Then
            If devid = 1 Then
                ConjuntoDinero.CopiaSeguridadRestaurar(ClsConjuntoDinero.TipoDinero.Billetes)
            End If
            If devid = 2 Then
                ConjuntoDinero.CopiaSeguridadRestaurar(ClsConjuntoDinero.TipoDinero.Monedas)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Units are added only while a deposit is flagged; outside a deposit the event is only logged.
    ''' </summary>
    Public Sub xEventoInventarioDepositoActualizar(Denominacion As Integer, UnidadesDeposito As Integer, Status As Integer)
        LogAdd(String.Format("xEventoInventarioDepositoActualizar  EntrandoDinero: {0}", mRealizandoEntradaDinero), False)
        If mRealizandoEntradaDinero Then
            zInfinityContabilidadDiferidaActualizar(Denominacion, UnidadesDeposito, Status)
        End If
    End Sub

    Public Sub xEventoEsperandoRetiradaEfectivo()
        Try
            ' For example, a target of 1500 and a reported 1500 dispensed lets the change wait
            ' end; with a target of 0, as in a sale, this flag is never set.
            If mDesiredDispenseAmount > 0 AndAlso mDispenseAmount >= mDesiredDispenseAmount Then
                mDispenseOperationCompletadaPeroSinRecogerUltimosBilletes = True
            End If
            ' Set in every case, so a notice is requested even when the target has not been
            ' reached.
            mMostrarMensajeRecogerDinero = True
        Catch ex As Exception
            LogAdd(String.Format("xEventoEsperandoRetiradaEfectivo_EXCEPCIÓN: {0}", ex.Message), True)
        End Try
    End Sub

    Public Sub xEventoDispense(Valor As Integer)
        ' Latest dispensed total reported by the device, compared against the target in
        ' xEventoEsperandoRetiradaEfectivo.
        mDispenseAmount = Valor
    End Sub

    Public Sub xEventoDispenseDetail(DenominacionEntera As Integer, UdsDispensadas As Integer)
        ' Created lazily, because the senders reset it to Nothing before each payout.
        If mDispenseDetail Is Nothing Then
            mDispenseDetail = New Dictionary(Of Integer, Integer)
        End If
        Try
            ' Repeated denominations add up; events of (500, 1) and then (500, 2) leave 3 units
            ' under 500.
            If Not mDispenseDetail.ContainsKey(DenominacionEntera) Then
                mDispenseDetail.Add(DenominacionEntera, UdsDispensadas)
            Else
                mDispenseDetail(DenominacionEntera) += UdsDispensadas
            End If
        Catch ex As Exception
            LogAdd(String.Format("xEventoDispenseDetail_EXCEPCIÓN: {0}", ex.Message), True)
        End Try
    End Sub

    Public Sub xEventoActividadRed()
        ' Any activity from the listener counts as the first event that initialisation waits for.
        mEventosInicializados = True
    End Sub

    Public Sub xEventoHeartBeat()
    End Sub

    ''' <summary>
    ''' A result that cannot be read leaves Nothing and UNKNOWN. The completion flag is set last, so
    ''' the waiting loop only sees it after the fields are filled; the notice is then hidden.
    ''' </summary>
    Private Sub BBS_CashoutOperationCompleted(sender As Object, e As CashoutOperationCompletedEventArgs) Handles BBS.CashoutOperationCompleted
        Try
            mLastErrorCode = GetFccStatusCode(e.Result.result, FCC_STATUS_CODE.UNKNOWN)
            mResultCashOutOperation = e.Result
        Catch ex As Exception
            mLastErrorCode = FCC_STATUS_CODE.UNKNOWN
            mResultCashOutOperation = Nothing
            LogAdd(String.Format("BBS_CashoutOperationCompleted_EXCEPCIÓN: {0}", ex.Message), True)
        End Try
        mCashOutOperationCompleted = True
        FormAvisoSinEspera.Ocultar()
    End Sub

    ''' <summary>
    ''' Also refreshes the machine state from the response; a failure stores xERROR and UNKNOWN, so
    ''' the result object is Nothing when the wait reads it.
    ''' </summary>
    Private Sub BBS_ChangeOperationCompleted(sender As Object, e As ChangeOperationCompletedEventArgs) Handles BBS.ChangeOperationCompleted
        Try
            mLastCodeStatus = GetStatusCode(e.Result.Status.Code, STATUS_CODE.xERROR)
            mLastErrorCode = GetFccStatusCode(e.Result.result, FCC_STATUS_CODE.UNKNOWN)
            mResultChangeOperation = e.Result
        Catch ex As Exception
            mLastCodeStatus = STATUS_CODE.xERROR
            mLastErrorCode = FCC_STATUS_CODE.UNKNOWN
            mResultChangeOperation = Nothing
            LogAdd(String.Format("BBS_ChangeOperationCompleted_EXCEPCIÓN: {0}", ex.Message), True)
        End Try
        mChangeOperationCompleted = True
        FormAvisoSinEspera.Ocultar()
    End Sub

    ''' <summary>
    ''' The collect code is parsed from the result string, and the completion flag is set only after
    ''' code and result are stored.
    ''' </summary>
    Private Sub BBS_CollectOperationCompleted(sender As Object, e As CollectOperationCompletedEventArgs) Handles BBS.CollectOperationCompleted
        Try
            mResultCollectCode = GetCollectResponse(e.Result.result, COLLECT_RESPONSE.UNKNOWN)
            mResultCollectOperation = e.Result
        Catch ex As Exception
            mResultCollectCode = COLLECT_RESPONSE.UNKNOWN
            mResultCollectOperation = Nothing
            LogAdd(String.Format("BBS_CollectOperationCompleted_EXCEPCIÓN: {0}", ex.Message), True)
        End Try
        mCollectOperationCompleted = True
    End Sub

    ''' <summary>
    ''' Stores state and result code for zFCC_Reset and Reiniciar before releasing the wait.
    ''' </summary>
    Private Sub BBS_ResetOperationCompleted(sender As Object, e As ResetOperationCompletedEventArgs) Handles BBS.ResetOperationCompleted
        mLastCodeStatus = GetStatusCode(e.Result.Status.Code, STATUS_CODE.xERROR)
        mLastErrorCode = GetFccStatusCode(e.Result.result, FCC_STATUS_CODE.UNKNOWN)
        mResetOperationCompleted = True
    End Sub

    ''' <summary>
    ''' Only the result code is kept; ProcesoLimpieza turns it into its error text.
    ''' </summary>
    Private Sub BBS_ReturnCashOperationCompleted(sender As Object, e As ReturnCashOperationCompletedEventArgs) Handles BBS.ReturnCashOperationCompleted
        Try
            mLastErrorCode = GetFccStatusCode(e.Result.result, FCC_STATUS_CODE.UNKNOWN)
        Catch ex As Exception
            mLastErrorCode = FCC_STATUS_CODE.UNKNOWN
            LogAdd(String.Format("BBS_ReturnCashOperationCompleted_EXCEPCIÓN: {0}", ex.Message), True)
        End Try
        mReturnCashOperationCompleted = True
    End Sub

    ''' <summary>
    ''' Any face value listed in the total block becomes collectable and any listed in the
    ''' dispensable block becomes payable, even with zero pieces; a value of 0 or one not in the
    ''' money set is skipped.
    ''' </summary>
    Private Sub zInfinityFijarPagableCobrable(ByRef CashTotal As CashType, ByRef CashDispensable As CashType)
        Dim Dinero As ClsDineroCajonAutomatico

        For Each Denominacion As DenominationType In CashTotal.Denomination
            Dim ValorEntero As Integer = CIntBdp(Denominacion.fv, 0)
            If ValorEntero <> 0 Then
                Dinero = ConjuntoDinero.BuscarMonedaInteger(ValorEntero)
                If Dinero IsNot Nothing Then
                    Dinero.Cobrable = True
                End If
            End If
        Next

        For Each Denominacion As DenominationType In CashDispensable.Denomination
            Dim ValorEntero As Integer = CIntBdp(Denominacion.fv, 0)
            If ValorEntero <> 0 Then
                Dinero = ConjuntoDinero.BuscarMonedaInteger(ValorEntero)
                If Dinero IsNot Nothing Then
                    Dinero.Pagable = True
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' The dispensable block is applied first and sets the total and storage counts. The total
    ''' block then fills the stacker: payable values get total minus storage, and others have
    ''' everything in the stacker. For example, a bill with 8 dispensable and 11 total ends with 8
    ''' in storage and 3 in the stacker; a non-payable coin with 40 total has 0 in storage and 40 in
    ''' the stacker.
    ''' </summary>
    Private Sub zInfinityToContabilidad(ByRef CashTotal As CashType, ByRef CashDispensable As CashType)
        Dim Dinero As ClsDineroCajonAutomatico

        If CashDispensable IsNot Nothing Then
            For Each Denominacion As DenominationType In UnaDenominacionPorLinea(CashDispensable.Denomination)
                Dim ValorEntero As Integer = CIntBdp(Denominacion.fv, 0)
                If ValorEntero <> 0 Then
                    Dinero = ConjuntoDinero.BuscarMonedaInteger(ValorEntero)
                    If Dinero IsNot Nothing Then
                        Dim Unidades As Integer = CIntBdp(Denominacion.Piece, 0)
                        Dinero.TotalUds = Unidades
                        Dinero.TotalAlmacenUds = Unidades
                        Dinero.TotalStackerUds = 0
                    End If
                End If
            Next
        End If

        If CashTotal IsNot Nothing Then
            For Each Denominacion As DenominationType In UnaDenominacionPorLinea(CashTotal.Denomination)
                Dim ValorEntero As Integer = CIntBdp(Denominacion.fv, 0)
                If ValorEntero <> 0 Then
                    Dinero = ConjuntoDinero.BuscarMonedaInteger(ValorEntero)
                    If Dinero IsNot Nothing Then
                        Dim Unidades As Integer = CIntBdp(Denominacion.Piece, 0)
                        Dinero.TotalUds = Unidades
                        If Dinero.Pagable Then
                            Dinero.TotalStackerUds = Dinero.TotalUds - Dinero.TotalAlmacenUds
                        Else
                            Dinero.TotalAlmacenUds = 0
                            Dinero.TotalStackerUds = Unidades
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Merges entries with the same face-value string by summing their pieces into the first entry
    ''' found, which changes that response object in place. For example, two "1000" entries with 5
    ''' and 3 pieces become one entry with "8".
    ''' </summary>
    Private Function UnaDenominacionPorLinea(ListaDenominaciones As DenominationType()) As IEnumerable(Of DenominationType)
        Dim Lista As New Dictionary(Of String, DenominationType)

        For Each Denominacion As DenominationType In ListaDenominaciones
            If Lista.ContainsKey(Denominacion.fv) Then
                Dim Existente As DenominationType = Lista(Denominacion.fv)
                Dim Total As Integer = CIntBdp(Existente.Piece, 0) + CIntBdp(Denominacion.Piece, 0)
                Existente.Piece = Total.ToString()
            Else
                Lista.Add(Denominacion.fv, Denominacion)
            End If
        Next

        Return Lista.Values
    End Function

    ''' <summary>
    ''' Snapshot that the accounting updates later restore.
    ''' </summary>
    Private Sub zInfinityContabilidadDiferidaIniciar()
        ConjuntoDinero.CopiaSeguridadRealizar()
    End Sub

    ''' <summary>
    ''' Restores the whole snapshot, then applies each block: type 1 adds units, type 2 subtracts,
    ''' and other types are ignored. Payable values change storage and others change the stacker;
    ''' for example, 5 units of 500 in the snapshot and a type-2 block with 2 units leave 3.
    ''' </summary>
    Private Sub zInfinityContabilidadDiferidaActualizar(ListaCash As CashType())
        ConjuntoDinero.CopiaSeguridadRestaurar(ClsConjuntoDinero.TipoDinero.Billetes_y_Monedas)

        If ListaCash IsNot Nothing Then
            Dim Denominacion As DenominationType
            Dim Cash As CashType

            For Each Cash In ListaCash
                Dim TipoCash As Integer = CIntBdp(Cash.type, 0)
                Dim Signo As Integer = 0
                If TipoCash = 1 Then Signo = 1
                If TipoCash = 2 Then Signo = -1

                If Signo <> 0 AndAlso Cash.Denomination IsNot Nothing Then
                    Dim Dinero As ClsDineroCajonAutomatico
                    For Each Denominacion In Cash.Denomination
                        Dim ValorEntero As Integer = CIntBdp(Denominacion.fv, 0)
                        Dim Unidades As Integer = CIntBdp(Denominacion.Piece, 0)
                        If Unidades <> 0 Then
                            Dinero = ConjuntoDinero.BuscarMonedaInteger(ValorEntero)
                            If Dinero IsNot Nothing Then
                                Dinero.TotalUds += Signo * Unidades
                                If Dinero.Pagable Then
                                    Dinero.TotalAlmacenUds += Signo * Unidades
                                Else
                                    Dinero.TotalStackerUds += Signo * Unidades
                                End If
                            End If
                        End If
                    Next
                End If
            Next

            ' Marked as done only when a list was given; with Nothing, the snapshot is restored
            ' and nothing else changes.
            Contabilidad_RealizadaOK()
        End If
    End Sub

    ''' <summary>
    ''' Subtracts dispensed units from the current counts without restoring the snapshot; for
    ''' example, {500: 3} removes 3 units of 500 from the total and from storage or stacker.
    ''' </summary>
    Private Sub zInfinityContabilidadDiferidaActualizarDesdeDispenseDetails(DispenseDetails As Dictionary(Of Integer, Integer))
        If DispenseDetails IsNot Nothing Then
            For Each Detalle As KeyValuePair(Of Integer, Integer) In DispenseDetails
                Dim ValorEntero As Integer = Detalle.Key
                Dim Unidades As Integer = Detalle.Value
                Dim Dinero As ClsDineroCajonAutomatico = ConjuntoDinero.BuscarMonedaInteger(ValorEntero)
                If Dinero IsNot Nothing Then
                    Dinero.TotalUds -= Unidades
                    If Dinero.Pagable Then
                        Dinero.TotalAlmacenUds -= Unidades
                    Else
                        Dinero.TotalStackerUds -= Unidades
                    End If
                End If
            Next

            Contabilidad_RealizadaOK()
        End If
    End Sub

    ''' <summary>
    ''' Adds deposited units to the current counts, putting them in storage when the value is
    ''' payable and in the stacker otherwise; unknown values are ignored.
    ''' </summary>
    Public Sub zInfinityContabilidadDiferidaActualizar(Denominacion As Integer, UnidadesDeposito As Integer, Status As Integer)
        Dim Dinero As ClsDineroCajonAutomatico = ConjuntoDinero.BuscarMonedaInteger(Denominacion)
        If Dinero IsNot Nothing Then
            Dinero.TotalUds += UnidadesDeposito
            If Dinero.Pagable Then
                Dinero.TotalAlmacenUds += UnidadesDeposito
            Else
                Dinero.TotalStackerUds += UnidadesDeposito
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a cash block of type "2" from the list, keeping entries with positive counts (or zero
    ''' counts when allowed) that pass the coin or bill filter. When nothing passes, Denomination
    ''' stays Nothing.
    ''' </summary>
    Private Function zInfinity_DineroToCash(Mx As List(Of ClsDineroCajonAutomatico), Optional PermitirValoresNulos As Boolean = False, Optional Tipo As TipoDenominaciones = TipoDenominaciones.MonedasBilletes) As CashType
        Dim Indice As Integer = 0
        Dim Cash As New CashType()
        Cash.type = "2"

        If Mx IsNot Nothing Then
            For Each Dinero As ClsDineroCajonAutomatico In Mx
                If Dinero.TotalUds > 0 OrElse (PermitirValoresNulos AndAlso Dinero.TotalUds = 0) Then
                    If Tipo <> TipoDenominaciones.SoloMonedas OrElse Dinero.EsMoneda Then
                        If Tipo <> TipoDenominaciones.SoloBilletes OrElse Dinero.EsBillete Then
                            ' The array grows by one slot for each accepted entry, keeping the
                            ' earlier entries.
                            ReDim Preserve Cash.Denomination(Indice)
                            If Dinero.EsMoneda Then
                                Cash.Denomination(Indice) = zInfinity_NewDenomination(Dinero.ValorInteger, Dinero.TotalUds, DeviceType.Coin)
                            End If
                            If Dinero.EsBillete Then
                                Cash.Denomination(Indice) = zInfinity_NewDenomination(Dinero.ValorInteger, Dinero.TotalUds, DeviceType.Bill)
                            End If
                            Indice += 1
                        End If
                    End If
                End If
            Next
        End If

        Return Cash
    End Function

    Private Function zInfinity_NewDenomination(ValorEntero As Integer, TotalUds As Integer, T As DeviceType) As DenominationType
        Return New DenominationType() With {
            .cc = sCC,
            .devid = CStr(CInt(T)),
            .fv = ValorEntero.ToString(),
            .Piece = TotalUds.ToString(),
            .Status = "0"
        }
    End Function

    Private Function zInifiniyCadenaError(sIntro As String) As String
        ' SUCCESS and UNKNOWN give ""; codes missing from the table below, such as 1, 100 or the
        ' negative COMMUNICATION_ERROR, also give "".
        If mLastErrorCode = FCC_STATUS_CODE.SUCCESS OrElse mLastErrorCode = FCC_STATUS_CODE.UNKNOWN Then
            Return ""
        End If

        Dim Descripcion As String
        Try
            Select Case CInt(mLastErrorCode)
                Case 2
                    Descripcion = "Reset"
                Case 3
                    Descripcion = "Ocupada por otro usuario"
                Case 4
                    Descripcion = "Modo Ocupado No Disponible"
                Case 5
                    Descripcion = "No Ocupado"
                Case 6
                    Descripcion = "Escasez Denominación designada"
                Case 9
                    Descripcion = "Falta Cambio en Cancelación"
                Case 10
                    Descripcion = "Falta de Cambio"
                Case 11
                    Descripcion = "Error en llamada. Máquina no Preparada"
                Case 12
                    Descripcion = "Inconsistencia en Dispensa ¡Collections Llenos¡"
                Case 13
                    Descripcion = "Fallo en Auto Recuperación"
                Case 15
                    Descripcion = "Fallo de Autentificación de Usuario"
                Case 16
                    Descripcion = "Número de Sesión Superado"
                Case 17
                    Descripcion = "Ocupado por si mismo"
                Case 20
                    Descripcion = "Modo Sesion No Disponible"
                Case 21
                    Descripcion = "Sesión Invalida"
                Case 22
                    Descripcion = "Timeout en Sesión"
                Case 32
                    Descripcion = "Verificación de Collect Fallida"
                Case 35
                    Descripcion = "CI-Server Error en Comunicación"
                Case 36
                    Descripcion = "Superado el Número de Registros de Eventos"
                Case 40
                    Descripcion = "Número Cassette Inválido"
                Case 41
                    Descripcion = "Cassette Incorrecto"
                Case 43
                    Descripcion = "Error en Valor Cambio Divisa"
                Case 44
                    Descripcion = "Billete Sospechoso o Falso en Operación ¡Se Finaliza Operación!"
                Case 98
                    Descripcion = "Error en Parámetro"
                Case 99
                    Descripcion = "Error interno de Programa"
                Case Else
                    Return ""
            End Select
        Catch ex As Exception
            LogAdd(String.Format("zInifiniyCadenaError_EXCEPCIÓN: {0}", ex.Message), True)
            Return ""
        End Try

        ' For example, code 10 with prefix P gives "P: (10) - Falta de Cambio".
        Return String.Format("{0}: ({1}) - {2}", sIntro, CInt(mLastErrorCode), Descripcion)
    End Function

    ''' <summary>
    ''' Nothing or "" returns 0 whatever ValorSiError is; text that CInt cannot convert is logged
    ''' and returns ValorSiError.
    ''' </summary>
    Private Function CIntBdp(sNum As String, Optional ValorSiError As Integer = 0) As Integer
        Try
            If sNum Is Nothing OrElse sNum = "" Then
                Return 0
            End If
            Return CInt(sNum)
        Catch ex As Exception
            LogAdd(String.Format("CIntBdp_EXCEPCIÓN: {0}", ex.Message), True)
            Return ValorSiError
        End Try
    End Function

    Public ReadOnly Property ModeloInfinity As ModeloFisicoInfinity
        Get
            Return _ModeloInfinity
        End Get
    End Property

    Private Function GetStatusCode(sIn As String, ValorSiError As STATUS_CODE) As STATUS_CODE
        Try
            If String.IsNullOrEmpty(sIn) Then
                Return ValorSiError
            End If
            ' A number outside the enum is still cast and kept as an unnamed value; only empty or
            ' non-numeric text gives the fallback.
            Return CType(CInt(sIn), STATUS_CODE)
        Catch ex As Exception
            LogAdd(String.Format("GetStatusCode_EXCEPCIÓN: {0}", ex.Message), True)
            Return ValorSiError
        End Try
    End Function

    Private Function GetFccStatusCode(sIn As String, ValorSiError As FCC_STATUS_CODE) As FCC_STATUS_CODE
        Try
            If String.IsNullOrEmpty(sIn) Then
                Return ValorSiError
            End If
            Return CType(CInt(sIn), FCC_STATUS_CODE)
        Catch ex As Exception
            LogAdd(String.Format("GetFccStatusCode_EXCEPCIÓN: {0}", ex.Message), True)
            Return ValorSiError
        End Try
    End Function

    ''' <summary>
    ''' Unlike the two functions above, there is no empty-string check; only a conversion exception
    ''' gives the fallback.
    ''' </summary>
    Private Function GetCollectResponse(sIn As String, ValorSiError As COLLECT_RESPONSE) As COLLECT_RESPONSE
        Try
            Return CType(CInt(sIn), COLLECT_RESPONSE)
        Catch ex As Exception
            LogAdd(String.Format("GetCollectResponse_EXCEPCIÓN: {0}", ex.Message), True)
            Return ValorSiError
        End Try
    End Function

    ''' <summary>
    ''' A missing listener or an exception counts as a network error, which makes every wait loop
    ''' and public operation back out.
    ''' </summary>
    Private Function ActividadRedError() As Boolean
        Try
            If mGestorEventos Is Nothing Then
                Return True
            End If
            Return mGestorEventos.ActividadRedError()
        Catch ex As Exception
            LogAdd(String.Format("ActividadRedError_EXCEPCIÓN: {0}", ex.Message), True)
            Return True
        End Try
    End Function

    Private Sub LogAdd(mensaje As String, Optional ForzarLog As Boolean = False)
        If LogProfundo OrElse ForzarLog Then
            zLogPerifericos.Add(mensaje)
        End If
    End Sub

    ''' <summary>
    ''' Order: unregister events (only if registered and the link is up), stop the listener, disable
    ''' the drawer with automatic charging marked cancelled, then dispose the proxy. Each step
    ''' catches its own errors, so later steps still run.
    ''' </summary>
    Protected Overrides Sub LiberarRecursos()
        If BBS IsNot Nothing Then
            Try
                If mEventosRegistrados Then
                    mEventosRegistrados = False
                    If Not ActividadRedError() Then
                        zFCC_UnRegisterEvent()
                    End If
                End If
            Catch ex As Exception
                LogAdd(String.Format("LiberarRecursos_EXCEPCIÓN 1: {0}", ex.Message), True)
            End Try
        End If

        Try
            If mGestorEventos IsNot Nothing Then
                mGestorEventos.FinalizarProceso()
                mGestorEventos = Nothing
            End If
        Catch ex As Exception
            LogAdd(String.Format("LiberarRecursos_EXCEPCIÓN 2: {0}", ex.Message), True)
        End Try

        If BBS IsNot Nothing Then
            Try
                mCobroAutomaticoCancelado = True
                Habilitar(False)
            Catch ex As Exception
            End Try
        End If

        If BBS IsNot Nothing Then
            Try
                BBS.Dispose()
                BBS = Nothing
            Catch ex As Exception
                LogAdd(String.Format("LiberarRecursos_EXCEPCIÓN 3: {0}", ex.Message), True)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Values parsed from collect result strings; UNKNOWN is the local fallback used when parsing
    ''' fails and before each attempt.
    ''' </summary>
    Public Enum COLLECT_RESPONSE As Integer
        SUCCESS = 0
        OCCUPIED_BY_OTHER = 3
        NOT_OCCUPIED = 5
        EXCLUSIVE_ERROR = 11
        DISPENSE_CHANGE_INCONSISTENCY = 12
        INVALID_SESSION = 21
        SESSION_TIMEOUT = 22
        VERIFY_COLLECT_FAILED = 32
        CI_SERVER_COMMUNICATION_ERROR = 35
        INVALID_CASSETE_NUMBER = 40
        UPPER_LIMIT_AMOUNT_OVER = 45
        DUPLICATE_TRANSACTION = 96
        PARAMETER_ERROR = 98
        PROGRAM_INNER_ERROR = 99
        DEVICE_ERROR = 100
        UNKNOWN = -1
    End Enum

    ''' <summary>
    ''' Its integer value is sent as the lock option type and as a denomination's devid.
    ''' </summary>
    Private Enum DeviceType As Integer
        BillAndCoin = 0
        Bill = 1
        Coin = 2
    End Enum

    ''' <summary>
    ''' Result codes parsed from response strings; UNKNOWN and COMMUNICATION_ERROR are negative
    ''' values set locally for parse failures and for a link that is down.
    ''' </summary>
    Private Enum FCC_STATUS_CODE As Integer
        SUCCESS = 0
        CANCEL = 1
        SHORTAGE_CANCEL = 9
        SHORTAGE = 10
        EXCLUSIVE_ERROR = 11
        INVENTORY_ERROR = 12
        VERIFICATION_ERROR = 32
        ILLEGAL_DENOMI_ERROR = 33
        SHORTAGE_STK_ERROR = 34
        INTERNAL_ERROR = 99
        MACHINE_ERROR = 100
        UNKNOWN = -1
        COMMUNICATION_ERROR = -2
    End Enum

    Private Enum INVENTRY_REQ_TYPE As Integer
        ALL_INV = 0
        MACHINE_INV = 1
        DISPENSABLE_INV = 2
        CASSETTE_INV = 3
    End Enum

    Public Enum ModeloFisicoInfinity As Integer
        Ci10 = 1
        Ci5 = 2
    End Enum

    ''' <summary>
    ''' Machine states parsed from status codes; the stability checks group them into stable,
    ''' transient and other.
    ''' </summary>
    Public Enum STATUS_CODE As Integer
        INIT = 0
        IDLE = 1
        CHANGE = 2
        DEPOSIT_WAIT = 3
        DEPOSIT_COUNTING = 4
        DISPENSE = 5
        DEPOSITREMOVWAIT = 6
        DISPENSEREMOVWAIT = 7
        RESET = 8
        DEPOSITCANCEL = 9
        CALCAMOUNT = 10
        CASHINCANCEL = 11
        COLLECT = 12
        xERROR = 13
        UPFARMA = 14
        READLOG = 15
        WAITREPLENISH = 16
        CALCREPLENISH = 17
        UNLOCKING = 18
        INVENTARIANDO = 19
        OCCUPY_DEPOSIT1 = 20
        OCCUPY_DEPOSIT2 = 21
        ERROR_RECOVERY = 30
    End Enum

    Private Enum STATUS_REQ_TYPE As Integer
        FCC_REQ_GETST_WITHOUT_CASH = 0
        FCC_REQ_GETST_WITH_CASH = 1
    End Enum

    ''' <summary>
    ''' Selects between the operation and inventory stability waits.
    ''' </summary>
    Private Enum TipoAccion As Integer
        Operacion = 0
        Inventario = 1
    End Enum

    ''' <summary>
    ''' Filter applied by zInfinity_DineroToCash when building cash blocks.
    ''' </summary>
    Private Enum TipoDenominaciones As Integer
        MonedasBilletes = 0
        SoloMonedas = 1
        SoloBilletes = 2
    End Enum

End Class
